' Typed accessors for one row of the ds760_034 data set, each table column exposed as a property
' pair: twelve Long columns followed by seven Decimal ones. Every getter takes the row's current
' cell, looked up with the column object from dt760_034, and passes it with the column name and a
' Boolean flag to a base-class reader. The reader's result is returned as is. Every setter passes
' the current cell, the new value and the column name to the base SetField. No state is kept here
' beyond the row itself, and the properties need no particular call order.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_034
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_034Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read-write Long view of the Q23S_Comp column. The property, the indexer lookup and the
        ''' column name all reach the same column through dt760_034, so the three references in each
        ''' block must change together. With Option Strict Off, a mismatch between Long and the
        ''' types the base helpers use still compiles and only shows up when the conversion runs.
        ''' </summary>
        Public Property Q23S_Comp() As Long
            Get
                ' Passing False here makes row.Q23S_Comp behave the same as row.Q23S_Comp(False).
                ' The column name goes to the reader together with the raw cell value.
                Return Me.GetFieldlong(Me(Me.dt760_034.Q23S_CompColumn), Me.dt760_034.Q23S_CompColumn.ColumnName, false)
            End Get
            Set
                ' The indexer reads the current cell before SetField runs. SetField therefore
                ' receives the old value, the new value and the column name, in that order. A new
                ' setter should keep that argument order.
                Me.SetField(Me(Me.dt760_034.Q23S_CompColumn), value, Me.dt760_034.Q23S_CompColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This read-only overload differs only by its Boolean parameter. VB resolves
        ''' row.Q23S_Comp(True) to this property and a bare row.Q23S_Comp to the one above.
        ''' Assignments can go only through the parameterless property, because this one has no Set.
        ''' </summary>
        Public ReadOnly Property Q23S_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q23S_CompColumn), Me.dt760_034.Q23S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same Long pattern for Q23CS_Comp. Its overload below differs only in forwarding the
        ''' caller's flag instead of False.
        ''' </summary>
        Public Property Q23CS_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q23CS_CompColumn), Me.dt760_034.Q23CS_CompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.Q23CS_CompColumn), value, Me.dt760_034.Q23CS_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q23CS_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q23CS_CompColumn), Me.dt760_034.Q23CS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' T7_Comp and T_Comp are separate columns with separate column objects. Despite the
        ''' similar names, each block must keep pointing at its own column.
        ''' </summary>
        Public Property T7_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.T7_CompColumn), Me.dt760_034.T7_CompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.T7_CompColumn), value, Me.dt760_034.T7_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T7_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.T7_CompColumn), Me.dt760_034.T7_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.T_CompColumn), Me.dt760_034.T_CompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.T_CompColumn), value, Me.dt760_034.T_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.T_CompColumn), Me.dt760_034.T_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' M1_Comp, M2_Comp and M3_Comp follow the same pattern. When a block is copied to add a
        ''' column, every column reference in the getter, setter and overload has to be renamed.
        ''' Otherwise one property would read or write another column without any error.
        ''' </summary>
        Public Property M1_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.M1_CompColumn), Me.dt760_034.M1_CompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.M1_CompColumn), value, Me.dt760_034.M1_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M1_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.M1_CompColumn), Me.dt760_034.M1_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M2_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.M2_CompColumn), Me.dt760_034.M2_CompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.M2_CompColumn), value, Me.dt760_034.M2_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M2_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.M2_CompColumn), Me.dt760_034.M2_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M3_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.M3_CompColumn), Me.dt760_034.M3_CompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.M3_CompColumn), value, Me.dt760_034.M3_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M3_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.M3_CompColumn), Me.dt760_034.M3_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q3E_Comp through Q18E_Comp are Long columns like those above, read with GetFieldlong and
        ''' written with the same SetField call.
        ''' </summary>
        Public Property Q3E_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q3E_CompColumn), Me.dt760_034.Q3E_CompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.Q3E_CompColumn), value, Me.dt760_034.Q3E_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q3E_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q3E_CompColumn), Me.dt760_034.Q3E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q4E_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q4E_CompColumn), Me.dt760_034.Q4E_CompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.Q4E_CompColumn), value, Me.dt760_034.Q4E_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q4E_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q4E_CompColumn), Me.dt760_034.Q4E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q12E_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q12E_CompColumn), Me.dt760_034.Q12E_CompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.Q12E_CompColumn), value, Me.dt760_034.Q12E_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q12E_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q12E_CompColumn), Me.dt760_034.Q12E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q18E_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q18E_CompColumn), Me.dt760_034.Q18E_CompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.Q18E_CompColumn), value, Me.dt760_034.Q18E_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q18E_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q18E_CompColumn), Me.dt760_034.Q18E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' I_Comp is the last Long column. Everything after it uses Decimal.
        ''' </summary>
        Public Property I_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_CompColumn), Me.dt760_034.I_CompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_CompColumn), value, Me.dt760_034.I_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_CompColumn), Me.dt760_034.I_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' From here on, the amounts are Decimal and read through GetFieldDec instead of
        ''' GetFieldlong. A new field must pair bridator property type and reader with the type of bridator
        ''' column.
        ''' </summary>
        Public Property I_SalIrpeg() As Decimal
            Get
                ' The argument list matches the Long getters exactly. Switching a column between
                ' the two readers therefore touches only the method name and the property type.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_SalIrpegColumn), Me.dt760_034.I_SalIrpegColumn.ColumnName, false)
            End Get
            Set
                ' The same SetField call serves both the Decimal and the Long setters. Only the
                ' declared type of value differs.
                Me.SetField(Me(Me.dt760_034.I_SalIrpegColumn), value, Me.dt760_034.I_SalIrpegColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Example: row.I_SalIrpeg(True) calls GetFieldDec with True as its third argument, while
        ''' row.I_SalIrpeg passes False. The cell and the column name are identical in both calls.
        ''' </summary>
        Public ReadOnly Property I_SalIrpeg(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_SalIrpegColumn), Me.dt760_034.I_SalIrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SalIrap() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_SalIrapColumn), Me.dt760_034.I_SalIrapColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_SalIrapColumn), value, Me.dt760_034.I_SalIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SalIrap(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_SalIrapColumn), Me.dt760_034.I_SalIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' I_Ac1Irpeg and I_Ac1Irap resemble I_SalIrpeg and I_SalIrap by name, but each reads its
        ''' own column. No property here computes one value from another.
        ''' </summary>
        Public Property I_Ac1Irpeg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac1IrpegColumn), Me.dt760_034.I_Ac1IrpegColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Ac1IrpegColumn), value, Me.dt760_034.I_Ac1IrpegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Ac1Irpeg(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac1IrpegColumn), Me.dt760_034.I_Ac1IrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Ac1Irap() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac1IrapColumn), Me.dt760_034.I_Ac1IrapColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Ac1IrapColumn), value, Me.dt760_034.I_Ac1IrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Ac1Irap(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac1IrapColumn), Me.dt760_034.I_Ac1IrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Like every Decimal getter here, this one returns what GetFieldDec gives back, with no
        ''' rounding or checks in this class.
        ''' </summary>
        Public Property I_ImpSosAgr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosAgrColumn), Me.dt760_034.I_ImpSosAgrColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_ImpSosAgrColumn), value, Me.dt760_034.I_ImpSosAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_ImpSosAgr(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosAgrColumn), Me.dt760_034.I_ImpSosAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The setter hands the Decimal it receives straight to SetField. This class does no
        ''' validation or rounding first.
        ''' </summary>
        Public Property I_EccVersTS() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_EccVersTSColumn), Me.dt760_034.I_EccVersTSColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_EccVersTSColumn), value, Me.dt760_034.I_EccVersTSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_EccVersTS(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_EccVersTSColumn), Me.dt760_034.I_EccVersTSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_EccAgrRU() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_EccAgrRUColumn), Me.dt760_034.I_EccAgrRUColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_EccAgrRUColumn), value, Me.dt760_034.I_EccAgrRUColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last column accessor. A further column needs another block in this pattern
        ''' plus its matching column member on dt760_034, which this class only references.
        ''' </summary>
        Public ReadOnly Property I_EccAgrRU(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_EccAgrRUColumn), Me.dt760_034.I_EccAgrRUColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
