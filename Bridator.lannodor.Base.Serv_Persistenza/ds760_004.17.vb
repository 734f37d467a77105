' Exposes typed, named accessors over the cells of one row of the dt760_004 table: value columns
' 43 to 50, code columns 44 to 50, a Short flag and three Sys_ columns. Every getter reads the
' cell through the row's column indexer. It then passes that cell and the column's name to a typed
' GetField helper called on the row. Every setter passes the cell, the new value and the column
' name to SetField. Option Strict Off allows implicit conversions between the helpers' types and
' the properties' declared types, so a narrowing mismatch shows up only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase.Utility
Imports System.Data.OleDb


Partial Public Class ds760_004
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_004Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Variables Declaration"
#End Region

        ''' <summary>
        ''' This is a read-only overload chosen by bridator Boolean argument. bolNegative is passed
        ''' unchanged to GetFieldlong, so whatever sign handling applies happens there and not
        ''' in this class.
        ''' </summary>
        Public ReadOnly Property VarDimVal43(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(...) is the DataRow column indexer, so GetFieldlong receives the raw cell
                ' object, which may be DBNull. Its conversion rules, not this property, decide
                ' what an empty cell yields.
                Return GetFieldlong(Me(Me.dt760_004.VarDimVal43Column), Me.dt760_004.VarDimVal43Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pairs 44 to 50 all follow one pattern: a String code, a settable Long value, and a
        ''' read-only Long overload that takes bolNegative. Each accessor must name bridator own
        ''' pair's column. A copied line left pointing at another pair's column reads or writes
        ''' that pair's cell without any error.
        ''' </summary>
        Public Property VarDimCod44() As String
            Get
                ' Code column 44 is read as text. Converting the raw cell, including an empty or
                ' DBNull one, happens inside GetFieldString.
                Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod44Column), Me.dt760_004.VarDimCod44Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes go through SetField rather than assigning the indexer directly, so
                ' whatever SetField does with a value applies to every code column alike. The
                ' column name travels with the value, as it does on reads.
                Me.SetField(Me(Me.dt760_004.VarDimCod44Column), Value, Me.dt760_004.VarDimCod44Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal44() As Long
            Get
                ' The getter hard-codes False for bolNegative, so reading VarDimVal44 gives the
                ' same result as VarDimVal44(False). A caller that wants the True behaviour must
                ' use the overload below.
                Return Me.GetFieldlong(Me(Me.dt760_004.VarDimVal44Column), Me.dt760_004.VarDimVal44Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long value goes to SetField with no bolNegative flag, so the write side has
                ' a single form for every value column in this row.
                Me.SetField(Me(Me.dt760_004.VarDimVal44Column), Value, Me.dt760_004.VarDimVal44Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets this property share bridator name with the settable one because the parameter
        ''' lists differ. Only the parameterless form has a setter, so every write goes through
        ''' it.
        ''' </summary>
        Public ReadOnly Property VarDimVal44(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_004.VarDimVal44Column), Me.dt760_004.VarDimVal44Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod45() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod45Column), Me.dt760_004.VarDimCod45Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Pair 45 repeats pair 44's shape. Only the column member changes, and that member
                ' is the one thing to check after copying an accessor.
                Me.SetField(Me(Me.dt760_004.VarDimCod45Column), Value, Me.dt760_004.VarDimCod45Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal45() As Long
            Get
                ' Worked case: VarDimVal45 and VarDimVal45(False) both call GetFieldlong with
                ' VarDimVal45Column and False. Because the call is identical, the two forms cannot
                ' return different values for the same cell.
                Return Me.GetFieldlong(Me(Me.dt760_004.VarDimVal45Column), Me.dt760_004.VarDimVal45Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal45Column), Value, Me.dt760_004.VarDimVal45Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal45(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_004.VarDimVal45Column), Me.dt760_004.VarDimVal45Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod46() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod46Column), Me.dt760_004.VarDimCod46Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A String assignment lands in code column 46 alone. The value column of the same
                ' pair is untouched, so a code and its value must be set by separate assignments.
                Me.SetField(Me(Me.dt760_004.VarDimCod46Column), Value, Me.dt760_004.VarDimCod46Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal46() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarDimVal46Column), Me.dt760_004.VarDimVal46Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal46Column), Value, Me.dt760_004.VarDimVal46Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal46(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_004.VarDimVal46Column), Me.dt760_004.VarDimVal46Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod47() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod47Column), Me.dt760_004.VarDimCod47Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Pair 47 uses the same SetField path as the other code columns. Nothing here
                ' checks that a code is present before its value is written, or the reverse.
                Me.SetField(Me(Me.dt760_004.VarDimCod47Column), Value, Me.dt760_004.VarDimCod47Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal47() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarDimVal47Column), Me.dt760_004.VarDimVal47Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal47Column), Value, Me.dt760_004.VarDimVal47Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal47(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_004.VarDimVal47Column), Me.dt760_004.VarDimVal47Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod48() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod48Column), Me.dt760_004.VarDimCod48Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Code column 48 follows the shared pattern. Any length or format limit on the
                ' text would come from SetField or the column definition, not from this setter.
                Me.SetField(Me(Me.dt760_004.VarDimCod48Column), Value, Me.dt760_004.VarDimCod48Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal48() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarDimVal48Column), Me.dt760_004.VarDimVal48Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal48Column), Value, Me.dt760_004.VarDimVal48Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal48(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_004.VarDimVal48Column), Me.dt760_004.VarDimVal48Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod49() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod49Column), Me.dt760_004.VarDimCod49Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Same write path for code column 49. The row indexer locates the cell and
                ' SetField receives the cell, the value and the column name in that order.
                Me.SetField(Me(Me.dt760_004.VarDimCod49Column), Value, Me.dt760_004.VarDimCod49Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal49() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarDimVal49Column), Me.dt760_004.VarDimVal49Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_004.VarDimVal49Column), Value, Me.dt760_004.VarDimVal49Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal49(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_004.VarDimVal49Column), Me.dt760_004.VarDimVal49Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod50() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod50Column), Me.dt760_004.VarDimCod50Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.VarDimCod50Column), Value, Me.dt760_004.VarDimCod50Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal50() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.VarDimVal50Column), Me.dt760_004.VarDimVal50Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Pair 50 is the last Long pair, and its setter behaves like the others.
                Me.SetField(Me(Me.dt760_004.VarDimVal50Column), Value, Me.dt760_004.VarDimVal50Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal50(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the final bolNegative overload. None of the flag or Sys_ accessors after
                ' it has a parameterised variant.
                Return GetFieldlong(Me(Me.dt760_004.VarDimVal50Column), Me.dt760_004.VarDimVal50Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A value outside -32768 to 32767 cannot reach SetField. The conversion to the Short
        ''' parameter fails first, at compile time or with an overflow at run time.
        ''' </summary>
        Public Property ErogLib_c2_Flag() As Short
            Get
                ' GetFieldShort is the only Short reader in this row. A change to how it treats an
                ' empty cell affects this flag and nothing else shown here.
                Return Me.GetFieldShort(Me(Me.dt760_004.ErogLib_c2_FlagColumn), Me.dt760_004.ErogLib_c2_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_004.ErogLib_c2_FlagColumn), Value, Me.dt760_004.ErogLib_c2_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is read and written as a String, so comparisons on it are textual. For
        ''' example, "10" orders before "9".
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.Sys_NumArcColumn), Me.dt760_004.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_004.Sys_NumArcColumn), Value, Me.dt760_004.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity has a public setter like every other column here. This class places no
        ''' restriction on assigning it, so any limits come from SetField or the table's column
        ''' definition.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_004.Sys_IdentityColumn), Me.dt760_004.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' The Integer parameter bounds what can reach SetField. A Long above 2147483647
                ' fails in the conversion to Value before SetField runs.
                Me.SetField(Me(Me.dt760_004.Sys_IdentityColumn), Value, Me.dt760_004.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic uses the same Integer pattern as Sys_Identity, through GetFieldInt and
        ''' SetField. The two accessors share no code here, so changing one's type does not change
        ''' the other.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_004.Sys_NumDicColumn), Me.dt760_004.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_004.Sys_NumDicColumn), Value, Me.dt760_004.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
