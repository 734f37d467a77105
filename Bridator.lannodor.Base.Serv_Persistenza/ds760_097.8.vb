' Adds typed properties to the rows of the ds760_097 dataset, so callers read and write each
' column by a named member instead of indexing the row by column. Every getter takes the row's raw
' value for a column with Me(column) and hands it, with the column's name, to a typed helper
' inherited from DataRowBase, and every setter passes that raw value, the new value and the name
' to SetField. Each Long column has a read/write property that always reads with a False flag,
' plus a read-only overload that forwards a caller-chosen bolNegative flag. All column objects
' come from Me.dt760_097, so every property depends on that table reference.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_097
    Inherits DataSetBase
    
    Partial Public Class _760_097Row
        Inherits DataRowBase
        
        
        ''' <summary>
        ''' Text columns such as AnnoI8 are read through GetFieldString, which takes no flag, so
        ''' they have no bolNegative overload.
        ''' </summary>
        Public Property AnnoI8() As String
            Get
                ' Me(column) supplies the value as it sits in the row, and the column name is
                ' passed alongside it on every read and write.
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoI8Column), Me.dt760_097.AnnoI8Column.ColumnName)
            End Get
            Set
                ' SetField receives both the value currently in the row and the incoming value, so
                ' it sees the old and new content of the column before storing.
                Me.SetField(Me(Me.dt760_097.AnnoI8Column), value, Me.dt760_097.AnnoI8Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The parameterless getter gives the same result as DiCuiCredMezzL1(False); if the default
        ''' flag is ever changed, it should change in every Long property to keep reads consistent
        ''' across the row.
        ''' </summary>
        Public Property DiCuiCredMezzL1() As Long
            Get
                ' The third argument of GetFieldlong is the flag that the overload below exposes;
                ' here it is fixed to False.
                Return Me.GetFieldlong(Me(Me.dt760_097.DiCuiCredMezzL1Column), Me.dt760_097.DiCuiCredMezzL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.DiCuiCredMezzL1Column), value, Me.dt760_097.DiCuiCredMezzL1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload has no setter, so bolNegative affects only how the value is read; writing
        ''' still goes through the parameterless property, which stores the value without any flag.
        ''' </summary>
        Public ReadOnly Property DiCuiCredMezzL1(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged, so passing False returns what the
                ' parameterless getter returns.
                Return Me.GetFieldlong(Me(Me.dt760_097.DiCuiCredMezzL1Column), Me.dt760_097.DiCuiCredMezzL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The Mezz L1 group holds the DiCuiCred amount above and three Rata columns numbered I, II
        ''' and III, each built from the same getter, setter and flag overload.
        ''' </summary>
        Public Property RataIMezzL1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIMezzL1Column), Me.dt760_097.RataIMezzL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.RataIMezzL1Column), value, Me.dt760_097.RataIMezzL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIMezzL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIMezzL1Column), Me.dt760_097.RataIMezzL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Second Rata column of the Mezz L1 group; same pattern as RataIMezzL1, only the column
        ''' differs.
        ''' </summary>
        Public Property RataIIMezzL1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIIMezzL1Column), Me.dt760_097.RataIIMezzL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.RataIIMezzL1Column), value, Me.dt760_097.RataIIMezzL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIIMezzL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIIMezzL1Column), Me.dt760_097.RataIIMezzL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Third and last Rata column of the Mezz L1 group.
        ''' </summary>
        Public Property RataIIIMezzL1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIIIMezzL1Column), Me.dt760_097.RataIIIMezzL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.RataIIIMezzL1Column), value, Me.dt760_097.RataIIIMezzL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIIIMezzL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIIIMezzL1Column), Me.dt760_097.RataIIIMezzL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The Sisma L1 group repeats the Mezz layout: a DiCuiCred amount followed by three Rata
        ''' columns, all Long.
        ''' </summary>
        Public Property DiCuiCredSismaL1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.DiCuiCredSismaL1Column), Me.dt760_097.DiCuiCredSismaL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.DiCuiCredSismaL1Column), value, Me.dt760_097.DiCuiCredSismaL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiCuiCredSismaL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.DiCuiCredSismaL1Column), Me.dt760_097.DiCuiCredSismaL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each Rata column in the Sisma group reads its own column object; copying a property from
        ''' another group requires changing both the column and its ColumnName reference, which
        ''' appear twice in each accessor.
        ''' </summary>
        Public Property RataISismaL1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataISismaL1Column), Me.dt760_097.RataISismaL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.RataISismaL1Column), value, Me.dt760_097.RataISismaL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataISismaL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataISismaL1Column), Me.dt760_097.RataISismaL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataIISismaL1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIISismaL1Column), Me.dt760_097.RataIISismaL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.RataIISismaL1Column), value, Me.dt760_097.RataIISismaL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIISismaL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIISismaL1Column), Me.dt760_097.RataIISismaL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Last Rata column of the Sisma L1 group.
        ''' </summary>
        Public Property RataIIISismaL1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIIISismaL1Column), Me.dt760_097.RataIIISismaL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.RataIIISismaL1Column), value, Me.dt760_097.RataIIISismaL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIIISismaL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIIISismaL1Column), Me.dt760_097.RataIIISismaL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The Tecn L1 group is led by CredInvetTecnL1 rather than a DiCuiCred column, but its
        ''' accessors follow the same Long pattern.
        ''' </summary>
        Public Property CredInvetTecnL1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.CredInvetTecnL1Column), Me.dt760_097.CredInvetTecnL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.CredInvetTecnL1Column), value, Me.dt760_097.CredInvetTecnL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredInvetTecnL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.CredInvetTecnL1Column), Me.dt760_097.CredInvetTecnL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' First of three Rata columns for the Tecn L1 group.
        ''' </summary>
        Public Property RataITecnL1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataITecnL1Column), Me.dt760_097.RataITecnL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.RataITecnL1Column), value, Me.dt760_097.RataITecnL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataITecnL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataITecnL1Column), Me.dt760_097.RataITecnL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataIITecnL1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIITecnL1Column), Me.dt760_097.RataIITecnL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.RataIITecnL1Column), value, Me.dt760_097.RataIITecnL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIITecnL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIITecnL1Column), Me.dt760_097.RataIITecnL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Last Rata column of the Tecn L1 group; the Long columns of L1 end here.
        ''' </summary>
        Public Property RataIIITecnL1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIIITecnL1Column), Me.dt760_097.RataIIITecnL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.RataIIITecnL1Column), value, Me.dt760_097.RataIIITecnL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIIITecnL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIIITecnL1Column), Me.dt760_097.RataIIITecnL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AnnoL1 is stored as text like AnnoI8, so it is read through GetFieldString and has no
        ''' flag overload.
        ''' </summary>
        Public Property AnnoL1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoL1Column), Me.dt760_097.AnnoL1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.AnnoL1Column), value, Me.dt760_097.AnnoL1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumRateL3 is the only Short column; it goes through GetFieldShort, which takes no flag,
        ''' so there is no bolNegative overload for it.
        ''' </summary>
        Public Property NumRateL3() As Short
            Get
                ' Same argument order as the other getters: raw row value first, then the column
                ' name.
                Return Me.GetFieldShort(Me(Me.dt760_097.NumRateL3Column), Me.dt760_097.NumRateL3Column.ColumnName)
            End Get
            Set
                ' The setter uses the same SetField as the Long and String columns, so a Short
                ' value travels through that shared setter like the others.
                Me.SetField(Me(Me.dt760_097.NumRateL3Column), value, Me.dt760_097.NumRateL3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The L3 group holds three Rata columns numbered I, II and III, each with the read/write
        ''' property and the flag overload.
        ''' </summary>
        Public Property RataIL3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIL3Column), Me.dt760_097.RataIL3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.RataIL3Column), value, Me.dt760_097.RataIL3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with the L1 overloads, the flag only changes how the value is read, never what is
        ''' stored.
        ''' </summary>
        Public ReadOnly Property RataIL3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIL3Column), Me.dt760_097.RataIL3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataIIL3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIIL3Column), Me.dt760_097.RataIIL3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.RataIIL3Column), value, Me.dt760_097.RataIIL3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIIL3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIIL3Column), Me.dt760_097.RataIIL3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Third and last Rata column of the L3 group.
        ''' </summary>
        Public Property RataIIIL3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIIIL3Column), Me.dt760_097.RataIIIL3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.RataIIIL3Column), value, Me.dt760_097.RataIIIL3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIIIL3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIIIL3Column), Me.dt760_097.RataIIIL3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AnnoL3 is read and written as text, matching AnnoL1 and AnnoI8.
        ''' </summary>
        Public Property AnnoL3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoL3Column), Me.dt760_097.AnnoL3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.AnnoL3Column), value, Me.dt760_097.AnnoL3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NoTrasfF24H8 is a text column read through GetFieldString, so it has no flag overload,
        ''' and it is the last column exposed on the row.
        ''' </summary>
        Public Property NoTrasfF24H8() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.NoTrasfF24H8Column), Me.dt760_097.NoTrasfF24H8Column.ColumnName)
            End Get
            Set
                ' Writes go through the same SetField call as every other column, passing the
                ' stored value, the new value and the column name.
                Me.SetField(Me(Me.dt760_097.NoTrasfF24H8Column), value, Me.dt760_097.NoTrasfF24H8Column.ColumnName)
            End Set
        End Property
    End Class
End Class
