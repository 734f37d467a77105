' Exposes each cell of a dt760_003 table row as a typed property, so callers read and write cells
' by name instead of through the row's default indexer. Each getter reads the current cell with
' Me(column) and hands it, with the column's name, to a base-class helper chosen by type:
' GetFieldString for the code columns, GetFieldlong for the value columns and GetFieldInt for the
' Sys_ integers. Each setter passes the current cell, the new value and the column name to
' SetField, so every write goes through one base-class path. From VarDimVal86 on, each Long value
' column has a read-write property plus a read-only overload taking bolNegative, and the plain
' getter forwards False.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits DataSetBase

    Partial Public Class _760_003Row
        Inherits DataRowBase

        ''' <summary>
        ''' Passes the caller's bolNegative straight to GetFieldlong; how the flag changes the
        ''' returned Long is decided in that helper, not in this row class.
        ''' </summary>
        Public ReadOnly Property VarDimVal85(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(...) yields the cell's raw current value, and the column name travels with it
                ' as a separate argument.
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal85Column), Me.dt760_003.VarDimVal85Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod86() As String
            Get
                ' Reads through GetFieldString rather than casting the indexer result, so whatever
                ' that helper does with an empty or missing cell decides what callers see.
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod86Column), Me.dt760_003.VarDimCod86Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField gets the cell's current value before the new one, so the old value is
                ' read on every assignment, even when it is not changing.
                Me.SetField(Me(Me.dt760_003.VarDimCod86Column), Value, Me.dt760_003.VarDimCod86Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter is exactly VarDimVal86(False), so changing the False literal here would make
        ''' the two forms of this property disagree.
        ''' </summary>
        Public Property VarDimVal86() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal86Column), Me.dt760_003.VarDimVal86Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only this plain form has a setter; the bolNegative overload is read-only, so no
                ' write path applies the flag on the way in.
                Me.SetField(Me(Me.dt760_003.VarDimVal86Column), Value, Me.dt760_003.VarDimVal86Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarDimVal86(True) and VarDimVal86(False) read the same cell and differ only in the flag
        ''' given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property VarDimVal86(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal86Column), Me.dt760_003.VarDimVal86Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod87() As String
            Get
                ' Same read pattern as the other code columns: the cell value plus the column name
                ' from dt760_003.
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod87Column), Me.dt760_003.VarDimCod87Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod87Column), Value, Me.dt760_003.VarDimCod87Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal87() As Long
            Get
                ' Equivalent to VarDimVal87(False); keep the two in step when editing either.
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal87Column), Me.dt760_003.VarDimVal87Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal87Column), Value, Me.dt760_003.VarDimVal87Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal87(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only overload; callers wanting the flag applied must use this form, since
                ' the parameterless one always sends False.
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal87Column), Me.dt760_003.VarDimVal87Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod88() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod88Column), Me.dt760_003.VarDimCod88Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Each setter names its own column twice, once for the cell lookup and once for
                ' ColumnName; copying a block and changing only one would read one column and
                ' report another's name.
                Me.SetField(Me(Me.dt760_003.VarDimCod88Column), Value, Me.dt760_003.VarDimCod88Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal88() As Long
            Get
                ' Returns a VB Long, which is 64-bit, so values beyond the Integer range, such as
                ' 3,000,000,000, fit here.
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal88Column), Me.dt760_003.VarDimVal88Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal88Column), Value, Me.dt760_003.VarDimVal88Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal88(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every bolNegative overload in this class, there is no matching setter for
                ' this signature.
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal88Column), Me.dt760_003.VarDimVal88Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod89() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod89Column), Me.dt760_003.VarDimCod89Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod89Column), Value, Me.dt760_003.VarDimCod89Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal89() As Long
            Get
                ' Equivalent to VarDimVal89(False).
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal89Column), Me.dt760_003.VarDimVal89Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal89Column), Value, Me.dt760_003.VarDimVal89Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal89(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal89Column), Me.dt760_003.VarDimVal89Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The code and value columns are accessed independently: setting VarDimCod91 does not
        ''' touch VarDimVal91 or the reverse.
        ''' </summary>
        Public Property VarDimCod91() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod91Column), Me.dt760_003.VarDimCod91Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod91Column), Value, Me.dt760_003.VarDimCod91Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal91() As Long
            Get
                ' Equivalent to VarDimVal91(False).
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal91Column), Me.dt760_003.VarDimVal91Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal91Column), Value, Me.dt760_003.VarDimVal91Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal91(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal91Column), Me.dt760_003.VarDimVal91Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod92() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod92Column), Me.dt760_003.VarDimCod92Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod92Column), Value, Me.dt760_003.VarDimCod92Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal92() As Long
            Get
                ' Equivalent to VarDimVal92(False).
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal92Column), Me.dt760_003.VarDimVal92Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal92Column), Value, Me.dt760_003.VarDimVal92Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal92(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal92Column), Me.dt760_003.VarDimVal92Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod93() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod93Column), Me.dt760_003.VarDimCod93Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod93Column), Value, Me.dt760_003.VarDimCod93Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal93() As Long
            Get
                ' Equivalent to VarDimVal93(False).
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal93Column), Me.dt760_003.VarDimVal93Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal93Column), Value, Me.dt760_003.VarDimVal93Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal93(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal93Column), Me.dt760_003.VarDimVal93Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod94() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod94Column), Me.dt760_003.VarDimCod94Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod94Column), Value, Me.dt760_003.VarDimCod94Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal94() As Long
            Get
                ' Equivalent to VarDimVal94(False).
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal94Column), Me.dt760_003.VarDimVal94Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal94Column), Value, Me.dt760_003.VarDimVal94Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal94(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal94Column), Me.dt760_003.VarDimVal94Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The VarAum columns follow the same code, value and flagged-value trio as the VarDim
        ''' ones, using the same base-class helpers.
        ''' </summary>
        Public Property VarAumCod70() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarAumCod70Column), Me.dt760_003.VarAumCod70Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_003.VarAumCod70Column), Value, Me.dt760_003.VarAumCod70Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal70() As Long
            Get
                ' Equivalent to VarAumVal70(False).
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumVal70Column), Me.dt760_003.VarAumVal70Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.VarAumVal70Column), Value, Me.dt760_003.VarAumVal70Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal70(ByVal bolNegative As Boolean) As Long
            Get
                ' Same flag handling as the VarDim overloads, since both call the same
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumVal70Column), Me.dt760_003.VarAumVal70Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod71() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarAumCod71Column), Me.dt760_003.VarAumCod71Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_003.VarAumCod71Column), Value, Me.dt760_003.VarAumCod71Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal71() As Long
            Get
                ' Equivalent to VarAumVal71(False).
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumVal71Column), Me.dt760_003.VarAumVal71Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_003.VarAumVal71Column), Value, Me.dt760_003.VarAumVal71Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal71(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarAumVal71Column), Me.dt760_003.VarAumVal71Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored and read as a String through the same helpers as the code columns, not as a
        ''' number.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.Sys_NumArcColumn), Me.dt760_003.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_003.Sys_NumArcColumn), Value, Me.dt760_003.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' GetFieldInt takes no bolNegative argument, so the Sys_ integers have no flagged
                ' overload.
                Return Me.GetFieldInt(Me(Me.dt760_003.Sys_IdentityColumn), Me.dt760_003.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' The property type is Integer, so a caller cannot pass a value above
                ' 2,147,483,647 here; a Long such as 3,000,000,000 must be narrowed first, and
                ' VB's conversion raises an overflow for that value.
                Me.SetField(Me(Me.dt760_003.Sys_IdentityColumn), Value, Me.dt760_003.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                ' Read the same way as Sys_Identity, through GetFieldInt with the column's current
                ' value and name.
                Return Me.GetFieldInt(Me(Me.dt760_003.Sys_NumDicColumn), Me.dt760_003.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Goes through SetField like every other setter in this row class, so the current
                ' value is read before the new one is written.
                Me.SetField(Me(Me.dt760_003.Sys_NumDicColumn), Value, Me.dt760_003.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
