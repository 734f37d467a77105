' Gives typed access to the cells of a row in the 760_003 table of the ds760_003 dataset. Each
' property finds its column through dt760_003 and reads the raw cell with the row indexer
' Me(column). Reads hand that cell and the column's name to the base helpers GetFieldlong,
' GetFieldString or GetFieldShort. Writes hand the current cell, the new value and the name to
' SetField(Of T). Most Long columns have a read/write property whose getter fixes the negative
' flag at False, plus a ReadOnly overload of the same name that passes on a flag the caller
' chooses. No state is kept here beyond the row's own cells, so the accessors need no call order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System




Partial Public Class ds760_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' ReadOnly overload that takes the flag: callers write row.VarDimVal77(True) or
        ''' row.VarDimVal77(False), and VB picks this form by its argument, but it cannot be the
        ''' target of an assignment.
        ''' </summary>
        Public ReadOnly Property VarDimVal77(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed to GetFieldlong unchanged, so any effect it has on the
                ' returned Long is decided inside that helper, not in this property.
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal77Column), Me.dt760_003.VarDimVal77Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Code columns are strings and are read only through GetFieldString, which takes no flag,
        ''' so they have no flagged overload.
        ''' </summary>
        Public Property VarDimCod78() As String
            Get
                ' The column name passed along is read from the column object at run time, so it
                ' always matches the DataColumn that supplied the cell.
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod78Column), Me.dt760_003.VarDimCod78Column.ColumnName)
            End Get
            Set
                ' SetField gets the cell's current contents, the new value and the column name
                ' together, and the Of String type argument fixes the type the value is passed as.
                Me.SetField(Of String)(Me(Me.dt760_003.VarDimCod78Column), value, Me.dt760_003.VarDimCod78Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with the flagged overload below: the getter hard-codes False, so row.VarDimVal78
        ''' returns exactly what row.VarDimVal78(False) returns for the same row state.
        ''' </summary>
        Public Property VarDimVal78() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal78Column), Me.dt760_003.VarDimVal78Column.ColumnName, false)
            End Get
            Set
                ' Writes go only through this parameterless property, because the flagged overload
                ' with the same name has no setter.
                Me.SetField(Of Long)(Me(Me.dt760_003.VarDimVal78Column), value, Me.dt760_003.VarDimVal78Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Example: row.VarDimVal78(True) calls GetFieldlong with the same cell and column name as
        ''' the plain getter, and differs only in its third argument.
        ''' </summary>
        Public ReadOnly Property VarDimVal78(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal78Column), Me.dt760_003.VarDimVal78Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod79() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod79Column), Me.dt760_003.VarDimCod79Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_003.VarDimCod79Column), value, Me.dt760_003.VarDimCod79Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VarDimVal79 keeps the same layout as VarDimVal78: a writable property that reads with
        ''' False, and a ReadOnly flagged read on the same column.
        ''' </summary>
        Public Property VarDimVal79() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal79Column), Me.dt760_003.VarDimVal79Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.VarDimVal79Column), value, Me.dt760_003.VarDimVal79Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal79(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal79Column), Me.dt760_003.VarDimVal79Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod80() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod80Column), Me.dt760_003.VarDimCod80Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_003.VarDimCod80Column), value, Me.dt760_003.VarDimCod80Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same layout again, here bound to VarDimVal80Column, and it is independent of the
        ''' VarDimCod80 string above it.
        ''' </summary>
        Public Property VarDimVal80() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal80Column), Me.dt760_003.VarDimVal80Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.VarDimVal80Column), value, Me.dt760_003.VarDimVal80Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal80(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal80Column), Me.dt760_003.VarDimVal80Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The three blacklist counts live in separate columns. Setting one never changes the
        ''' others, and each has bridator own flag-taking read below.
        ''' </summary>
        Public Property UtiliInt_BlackList() As Long
            Get
                ' A plain read here equals UtiliInt_BlackList(False). A caller who needs the other
                ' flag value must use the overload on the next property.
                Return Me.GetFieldlong(Me(Me.dt760_003.UtiliInt_BlackListColumn), Me.dt760_003.UtiliInt_BlackListColumn.ColumnName, false)
            End Get
            Set
                ' With Option Strict Off, assigning a String such as "5" compiles and is converted
                ' to the Long 5 before SetField runs. A value such as "abc" raises
                ' InvalidCastException at the assignment instead.
                Me.SetField(Of Long)(Me(Me.dt760_003.UtiliInt_BlackListColumn), value, Me.dt760_003.UtiliInt_BlackListColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtiliInt_BlackList(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtiliInt_BlackListColumn), Me.dt760_003.UtiliInt_BlackListColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EsclInt_BlackList() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.EsclInt_BlackListColumn), Me.dt760_003.EsclInt_BlackListColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.EsclInt_BlackListColumn), value, Me.dt760_003.EsclInt_BlackListColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' EsclInt_BlackList has the same flagged-read pattern as UtiliInt_BlackList. Its result
        ''' depends only on EsclInt_BlackListColumn.
        ''' </summary>
        Public ReadOnly Property EsclInt_BlackList(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.EsclInt_BlackListColumn), Me.dt760_003.EsclInt_BlackListColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntEsclusi_BlackList() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IntEsclusi_BlackListColumn), Me.dt760_003.IntEsclusi_BlackListColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.IntEsclusi_BlackListColumn), value, Me.dt760_003.IntEsclusi_BlackListColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntEsclusi_BlackList(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IntEsclusi_BlackListColumn), Me.dt760_003.IntEsclusi_BlackListColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IFRS9() As Long
            Get
                ' If the cell holds DBNull, the row indexer returns DBNull.Value and GetFieldlong
                ' receives it as is. How that case becomes a Long is left to the helper.
                Return Me.GetFieldlong(Me(Me.dt760_003.IFRS9Column), Me.dt760_003.IFRS9Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.IFRS9Column), value, Me.dt760_003.IFRS9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IFRS9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IFRS9Column), Me.dt760_003.IFRS9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to S113c14Column, with the same read/write property and flagged overload as IFRS9.
        ''' </summary>
        Public Property S113c14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S113c14Column), Me.dt760_003.S113c14Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.S113c14Column), value, Me.dt760_003.S113c14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113c14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.S113c14Column), Me.dt760_003.S113c14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the Long columns, this Short property has no flag overload and reads through
        ''' GetFieldShort, which takes only the cell and the column name.
        ''' </summary>
        Public Property ErogLib_c2_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_003.ErogLib_c2_FlagColumn), Me.dt760_003.ErogLib_c2_FlagColumn.ColumnName)
            End Get
            Set
                ' With Option Strict Off, assigning a Long outside Short's range of -32768 to
                ' 32767, such as 40000, compiles. It then raises an OverflowException at run time
                ' before SetField is reached.
                Me.SetField(Of Short)(Me(Me.dt760_003.ErogLib_c2_FlagColumn), value, Me.dt760_003.ErogLib_c2_FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property EsenteDoc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.EsenteDocColumn), Me.dt760_003.EsenteDocColumn.ColumnName, false)
            End Get
            Set
                ' EsenteDoc is written as a Long. The flag plays no part in writes, only in the
                ' ReadOnly read below.
                Me.SetField(Of Long)(Me(Me.dt760_003.EsenteDocColumn), value, Me.dt760_003.EsenteDocColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsenteDoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.EsenteDocColumn), Me.dt760_003.EsenteDocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' EsenteNaviInt and EsenteNaviIntPlus use separate columns, so writing one leaves the
        ''' other's cell unchanged.
        ''' </summary>
        Public Property EsenteNaviInt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.EsenteNaviIntColumn), Me.dt760_003.EsenteNaviIntColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.EsenteNaviIntColumn), value, Me.dt760_003.EsenteNaviIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsenteNaviInt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.EsenteNaviIntColumn), Me.dt760_003.EsenteNaviIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EsenteNaviIntPlus() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.EsenteNaviIntPlusColumn), Me.dt760_003.EsenteNaviIntPlusColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.EsenteNaviIntPlusColumn), value, Me.dt760_003.EsenteNaviIntPlusColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flagged read for EsenteNaviIntPlus follows the same rule as the others: its plain
        ''' getter gives the same result as passing False here.
        ''' </summary>
        Public ReadOnly Property EsenteNaviIntPlus(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.EsenteNaviIntPlusColumn), Me.dt760_003.EsenteNaviIntPlusColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AttEnoEleo is a string column read through GetFieldString. Unlike the Long columns
        ''' around it, it has no flagged overload.
        ''' </summary>
        Public Property AttEnoEleo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.AttEnoEleoColumn), Me.dt760_003.AttEnoEleoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_003.AttEnoEleoColumn), value, Me.dt760_003.AttEnoEleoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each code property has bridator own column, separate from the matching VarDimVal
        ''' property. Writing the code never touches the value, and writing the value never
        ''' touches the code.
        ''' </summary>
        Public Property VarDimCod81() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod81Column), Me.dt760_003.VarDimCod81Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_003.VarDimCod81Column), value, Me.dt760_003.VarDimCod81Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal81() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal81Column), Me.dt760_003.VarDimVal81Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.VarDimVal81Column), value, Me.dt760_003.VarDimVal81Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload shares VarDimVal81Column with the property above, so VarDimVal81(False)
        ''' and VarDimVal81 always agree for the same row state.
        ''' </summary>
        Public ReadOnly Property VarDimVal81(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal81Column), Me.dt760_003.VarDimVal81Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod82() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod82Column), Me.dt760_003.VarDimCod82Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_003.VarDimCod82Column), value, Me.dt760_003.VarDimCod82Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VarDimVal82 is written through SetField(Of Long) and read with the flag fixed at False,
        ''' the same as VarDimVal81.
        ''' </summary>
        Public Property VarDimVal82() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal82Column), Me.dt760_003.VarDimVal82Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_003.VarDimVal82Column), value, Me.dt760_003.VarDimVal82Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal82(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal82Column), Me.dt760_003.VarDimVal82Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' VarDimCod85 is read and written like the other code strings, with no flag and with its
        ''' own column.
        ''' </summary>
        Public Property VarDimCod85() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod85Column), Me.dt760_003.VarDimCod85Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_003.VarDimCod85Column), value, Me.dt760_003.VarDimCod85Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VarDimVal85 has only the plain accessor here, so bridator reads always pass the negative
        ''' flag as False.
        ''' </summary>
        Public Property VarDimVal85() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal85Column), Me.dt760_003.VarDimVal85Column.ColumnName, false)
            End Get
            Set
                ' Like every setter in this row, this passes the old cell first, then the new
                ' value, then the column name. A new setter should keep that argument order.
                Me.SetField(Of Long)(Me(Me.dt760_003.VarDimVal85Column), value, Me.dt760_003.VarDimVal85Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
