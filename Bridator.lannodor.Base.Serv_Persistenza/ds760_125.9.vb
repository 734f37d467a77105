' Adds typed accessors to the _760_125Row row class of the ds760_125 dataset, so callers read and
' write cells through properties instead of looking up columns by hand. Each accessor indexes the
' row with a column object taken from dt760_125, then passes the raw cell value and that column's
' name to a typed helper: GetFieldlong for Long counts, GetFieldString for text and GetFieldInt
' for Int32 fields. Each Long column is paired with a read-only overload that forwards the
' caller's bolNegative flag unchanged. All writes go through SetField with the current cell value,
' the new value and the column name.
Partial Public Class ds760_125


    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_125Row


        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Internal Members"
#End Region

#Region "Accessors Property"
        ''' <summary>
        ''' Only the flag overload is declared here for S_CampioneIta, so this file gives no write
        ''' path for that column. The caller's bolNegative goes straight to GetFieldlong, and what
        ''' the flag changes is decided inside that helper, not here.
        ''' </summary>
        ReadOnly Property S_CampioneIta(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) reads the current cell through the DataRow indexer. The column object
                ' and the ColumnName both come from the same column, so the value and the name
                ' handed to the helper always belong together.
                Return GetFieldlong(Me(Me.dt760_125.S_CampioneItaColumn), Me.dt760_125.S_CampioneItaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The parameterless read always passes False as the flag. Q_CampioneIta and
        ''' Q_CampioneIta(False) therefore make the same GetFieldlong call.
        ''' </summary>
        Property Q_CampioneIta() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.Q_CampioneItaColumn), Me.dt760_125.Q_CampioneItaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes SetField the value currently in the cell, the new Long and the
                ' column name, in that order. dt760_125 is the same member the getters reach
                ' through Me.
                SetField(Me(dt760_125.Q_CampioneItaColumn), Value, dt760_125.Q_CampioneItaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload shares its name with the read-write property and differs only by the
        ''' Boolean parameter. A call with no argument binds to the property above, while
        ''' Q_CampioneIta(True) binds here.
        ''' </summary>
        ReadOnly Property Q_CampioneIta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.Q_CampioneItaColumn), Me.dt760_125.Q_CampioneItaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property S_ZES() As Long
            Get
                ' Same read pattern as the other Long columns, with False hard-coded as the flag.
                Return GetFieldlong(Me(Me.dt760_125.S_ZESColumn), Me.dt760_125.S_ZESColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_125.S_ZESColumn), Value, dt760_125.S_ZESColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag-forwarding twin of S_ZES. Passing False here matches the plain getter.
        ''' </summary>
        ReadOnly Property S_ZES(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_ZESColumn), Me.dt760_125.S_ZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property Q_ZES() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.Q_ZESColumn), Me.dt760_125.Q_ZESColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes Q_ZES through the shared SetField route, so any checks SetField makes
                ' apply to this column the same way.
                SetField(Me(dt760_125.Q_ZESColumn), Value, dt760_125.Q_ZESColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Q_ZES(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.Q_ZESColumn), Me.dt760_125.Q_ZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S_RecImpSos and Q_RecImpSos repeat the pair layout: a read-write property with a False
        ''' flag, then a read-only overload with the caller's flag.
        ''' </summary>
        Property S_RecImpSos() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_RecImpSosColumn), Me.dt760_125.S_RecImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_125.S_RecImpSosColumn), Value, dt760_125.S_RecImpSosColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property S_RecImpSos(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_RecImpSosColumn), Me.dt760_125.S_RecImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property Q_RecImpSos() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.Q_RecImpSosColumn), Me.dt760_125.Q_RecImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_125.Q_RecImpSosColumn), Value, dt760_125.Q_RecImpSosColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Q_RecImpSos(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.Q_RecImpSosColumn), Me.dt760_125.Q_RecImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S_ElimBarr and Q_ElimBarr accessors follow the same three-part shape. Renaming a
        ''' column means updating both the Column member and the ColumnName source used in every one
        ''' of the three bodies.
        ''' </summary>
        Property S_ElimBarr() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_ElimBarrColumn), Me.dt760_125.S_ElimBarrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_125.S_ElimBarrColumn), Value, dt760_125.S_ElimBarrColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property S_ElimBarr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_ElimBarrColumn), Me.dt760_125.S_ElimBarrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property Q_ElimBarr() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.Q_ElimBarrColumn), Me.dt760_125.Q_ElimBarrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each setter names its column twice, once to fetch the current cell and once for
                ' its ColumnName. Both must point at the same column, or SetField receives a value
                ' and a name that don't match.
                SetField(Me(dt760_125.Q_ElimBarrColumn), Value, dt760_125.Q_ElimBarrColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Q_ElimBarr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.Q_ElimBarrColumn), Me.dt760_125.Q_ElimBarrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Text columns have no flag overload. GetFieldString receives only the cell value and the
        ''' column name.
        ''' </summary>
        Property RagSoc() As String
            Get
                Return GetFieldString(Me(Me.dt760_125.RagSocColumn), Me.dt760_125.RagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_125.RagSocColumn), Value, dt760_125.RagSocColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumArc is stored and returned as String, not as a number, so callers get exactly
        ''' what GetFieldString yields for the cell.
        ''' </summary>
        Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt760_125.Sys_NumArcColumn), Me.dt760_125.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_125.Sys_NumArcColumn), Value, dt760_125.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int32 fields use GetFieldInt, which also takes no flag. The same SetField call shape is
        ''' used for Long, String and Int32 values alike.
        ''' </summary>
        Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(Me.dt760_125.Sys_IdentityColumn), Me.dt760_125.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_125.Sys_IdentityColumn), Value, dt760_125.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic follows the Sys_Identity pattern: an Int32 read through GetFieldInt and a
        ''' write through SetField.
        ''' </summary>
        Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(Me.dt760_125.Sys_NumDicColumn), Me.dt760_125.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_125.Sys_NumDicColumn), Value, dt760_125.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The accessors for these two columns follow the same pattern as the earlier counts: a
        ''' read-write property plus a read-only bolNegative overload. Adding a count column
        ''' means adding all three members against bridator own column.
        ''' </summary>
        Property S_RecACEInn() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_RecACEInnColumn), Me.dt760_125.S_RecACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_125.S_RecACEInnColumn), Value, dt760_125.S_RecACEInnColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property S_RecACEInn(ByVal bolNegative As Boolean) As Long
            Get
                ' As with the other overloads, bolNegative reaches GetFieldlong without any
                ' change.
                Return GetFieldlong(Me(Me.dt760_125.S_RecACEInnColumn), Me.dt760_125.S_RecACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property Q_RecACEInn() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.Q_RecACEInnColumn), Me.dt760_125.Q_RecACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Q_RecACEInn is written through SetField like every other Long column, using the
                ' current cell, the new value and the column name.
                SetField(Me(dt760_125.Q_RecACEInnColumn), Value, dt760_125.Q_RecACEInnColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Q_RecACEInn(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.Q_RecACEInnColumn), Me.dt760_125.Q_RecACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Telefono is the last text accessor and uses the same plain GetFieldString and SetField
        ''' pair as RagSoc, with no flag.
        ''' </summary>
        Property Telefono() As String
            Get
                Return GetFieldString(Me(Me.dt760_125.TelefonoColumn), Me.dt760_125.TelefonoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_125.TelefonoColumn), Value, dt760_125.TelefonoColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

End Class
