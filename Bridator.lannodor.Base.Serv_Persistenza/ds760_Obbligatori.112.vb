' Typed accessors for one row of the dt760_034 table, one group per column, with no fields
' declared in this class part. Each group has a read/write property and a read-only overload that
' takes bolNegative. A read finds the cell with Me.Item and the column object, then passes that
' value and the column's ColumnName to the base helper GetFieldlong for Long columns or
' GetFieldDec for Decimal columns. A write passes the cell, the new value and the same name to
' SetField. The parameterless getters always pass False for bolNegative, so they match calling the
' overload with False.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    
    Partial Public Class _760_034Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Only the read-only overload of Q17TerrS_Comp is declared in this class part, so here
        ''' this column can be read with the caller's bolNegative but has no setter.
        ''' </summary>
        Public ReadOnly Property Q17TerrS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object and bridator ColumnName come from the same column. When copying an
                ' accessor for a new column, change both references together, otherwise one
                ' column's value is handled under another column's name.
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q17TerrS_CompColumn), Me.dt760_034.Q17TerrS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' VB lets this read/write property share its name with the read-only overload below
        ''' because their parameter lists differ. So row.Q17PartS_Comp resolves to this one and
        ''' row.Q17PartS_Comp(True) resolves to the overload.
        ''' </summary>
        Public Property Q17PartS_Comp() As Long
            Get
                ' The hard-coded False makes row.Q17PartS_Comp and row.Q17PartS_Comp(False) issue
                ' the same GetFieldlong call with the same three arguments.
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q17PartS_CompColumn), Me.dt760_034.Q17PartS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no bolNegative, so that flag only ever affects reads. SetField
                ' receives the current cell, the new Long and the column name, in that order.
                MyBase.SetField(Me.Item(Me.dt760_034.Q17PartS_CompColumn), Value, Me.dt760_034.Q17PartS_CompColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This reads the same cell as the property above and differs only in passing the caller's
        ''' flag through unchanged. What GetFieldlong does with the flag is decided in the base
        ''' class.
        ''' </summary>
        Public ReadOnly Property Q17PartS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q17PartS_CompColumn), Me.dt760_034.Q17PartS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q18S_Comp repeats the three-accessor pattern. Every column from here down to I_Comp is
        ''' read as Long through GetFieldlong.
        ''' </summary>
        Public Property Q18S_Comp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q18S_CompColumn), Me.dt760_034.Q18S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_034.Q18S_CompColumn), Value, Me.dt760_034.Q18S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q18S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q18S_CompColumn), Me.dt760_034.Q18S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ColumnName is read from the column object on each call, so if the Q20S_Comp column is
        ''' renamed, the name handed to the base helpers follows it without editing this accessor.
        ''' </summary>
        Public Property Q20S_Comp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q20S_CompColumn), Me.dt760_034.Q20S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_034.Q20S_CompColumn), Value, Me.dt760_034.Q20S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q20S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q20S_CompColumn), Me.dt760_034.Q20S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q23S_Comp and Q23CS_Comp differ by one letter. When editing either group, check that all
        ''' six column references in it (two each in getter, setter and overload) point to its own
        ''' column.
        ''' </summary>
        Public Property Q23S_Comp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q23S_CompColumn), Me.dt760_034.Q23S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_034.Q23S_CompColumn), Value, Me.dt760_034.Q23S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q23S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q23S_CompColumn), Me.dt760_034.Q23S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Q23CS_Comp group keeps its own column in every reference, so it stays independent of
        ''' the Q23S_Comp cell above.
        ''' </summary>
        Public Property Q23CS_Comp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q23CS_CompColumn), Me.dt760_034.Q23CS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_034.Q23CS_CompColumn), Value, Me.dt760_034.Q23CS_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q23CS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q23CS_CompColumn), Me.dt760_034.Q23CS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' T7_Comp and the T_Comp group that follows are separate columns. A reference copied from
        ''' one to the other would read and write the wrong cell while still compiling.
        ''' </summary>
        Public Property T7_Comp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.T7_CompColumn), Me.dt760_034.T7_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_034.T7_CompColumn), Value, Me.dt760_034.T7_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T7_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.T7_CompColumn), Me.dt760_034.T7_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' T_Comp follows the same rule as its neighbours: the getter fixes bolNegative to False,
        ''' and the overload lets the caller choose.
        ''' </summary>
        Public Property T_Comp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.T_CompColumn), Me.dt760_034.T_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_034.T_CompColumn), Value, Me.dt760_034.T_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property T_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.T_CompColumn), Me.dt760_034.T_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' M1_Comp, M2_Comp and M3_Comp each map to the column member with the same digit. The
        ''' digit in the property name must match the one in all of its column references.
        ''' </summary>
        Public Property M1_Comp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.M1_CompColumn), Me.dt760_034.M1_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_034.M1_CompColumn), Value, Me.dt760_034.M1_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property M1_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.M1_CompColumn), Me.dt760_034.M1_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' M2_Comp's setter, like every setter in this part, writes the value as given and leaves
        ''' any conversion to SetField.
        ''' </summary>
        Public Property M2_Comp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.M2_CompColumn), Me.dt760_034.M2_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_034.M2_CompColumn), Value, Me.dt760_034.M2_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property M2_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.M2_CompColumn), Me.dt760_034.M2_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' M3_Comp closes the M-numbered group, which uses the same Long helper as the Q and T
        ''' columns.
        ''' </summary>
        Public Property M3_Comp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.M3_CompColumn), Me.dt760_034.M3_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_034.M3_CompColumn), Value, Me.dt760_034.M3_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property M3_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.M3_CompColumn), Me.dt760_034.M3_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The E-suffixed groups (Q3E, Q4E, Q12E, Q18E) use the same Long accessors as the
        ''' S-suffixed ones.
        ''' </summary>
        Public Property Q3E_Comp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q3E_CompColumn), Me.dt760_034.Q3E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_034.Q3E_CompColumn), Value, Me.dt760_034.Q3E_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q3E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q3E_CompColumn), Me.dt760_034.Q3E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q4E_Comp keeps the parameterless-getter-with-False rule, so reading it through the plain
        ''' property and through the overload with False gives the same result.
        ''' </summary>
        Public Property Q4E_Comp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q4E_CompColumn), Me.dt760_034.Q4E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_034.Q4E_CompColumn), Value, Me.dt760_034.Q4E_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q4E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q4E_CompColumn), Me.dt760_034.Q4E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q12E_Comp has no S-suffixed counterpart in this part, but it follows the identical
        ''' pattern.
        ''' </summary>
        Public Property Q12E_Comp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q12E_CompColumn), Me.dt760_034.Q12E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_034.Q12E_CompColumn), Value, Me.dt760_034.Q12E_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q12E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q12E_CompColumn), Me.dt760_034.Q12E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q18E_Comp is a different column from Q18S_Comp. The two groups share a number but each
        ''' references its own Column member.
        ''' </summary>
        Public Property Q18E_Comp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q18E_CompColumn), Me.dt760_034.Q18E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_034.Q18E_CompColumn), Value, Me.dt760_034.Q18E_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q18E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.Q18E_CompColumn), Me.dt760_034.Q18E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' I_Comp is the last Long column here. The groups after it switch both the property type
        ''' and the read helper.
        ''' </summary>
        Public Property I_Comp() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.I_CompColumn), Me.dt760_034.I_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(Me.dt760_034.I_CompColumn), Value, Me.dt760_034.I_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_034.I_CompColumn), Me.dt760_034.I_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From here on the columns are Decimal, read through GetFieldDec. A stored amount such as
        ''' 1234.56 can therefore come back with its fraction, which a Long accessor could not
        ''' carry.
        ''' </summary>
        Public Property I_SalIrpeg() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_034.I_SalIrpegColumn), Me.dt760_034.I_SalIrpegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' If a column moves between Long and Decimal, the property type, the setter
                ' parameter type and the GetField helper in both getters must all change together.
                MyBase.SetField(Me.Item(Me.dt760_034.I_SalIrpegColumn), Value, Me.dt760_034.I_SalIrpegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Decimal overload passes bolNegative to GetFieldDec in the same position the Long
        ''' overloads use for GetFieldlong.
        ''' </summary>
        Public ReadOnly Property I_SalIrpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_034.I_SalIrpegColumn), Me.dt760_034.I_SalIrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' I_SalIrap and I_SalIrpeg differ by two letters. Check that every reference in this group
        ''' names the Irap column rather than the Irpeg one.
        ''' </summary>
        Public Property I_SalIrap() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_034.I_SalIrapColumn), Me.dt760_034.I_SalIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_034.I_SalIrapColumn), Value, Me.dt760_034.I_SalIrapColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_SalIrap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_034.I_SalIrapColumn), Me.dt760_034.I_SalIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' I_Ac1Irpeg is a third Decimal column, distinct from I_SalIrpeg even though the names
        ''' share a suffix.
        ''' </summary>
        Public Property I_Ac1Irpeg() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_034.I_Ac1IrpegColumn), Me.dt760_034.I_Ac1IrpegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me.Item(Me.dt760_034.I_Ac1IrpegColumn), Value, Me.dt760_034.I_Ac1IrpegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_Ac1Irpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The overload, like the other overloads in this part, has no setter.
                Return MyBase.GetFieldDec(Me.Item(Me.dt760_034.I_Ac1IrpegColumn), Me.dt760_034.I_Ac1IrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
