' Gives a typed view of one row of the dt760_072 table through the nested row class _760_072Row,
' which wraps each column in a property so callers use names and .NET types instead of raw cells.
' Every accessor takes the cell through Me(column) and hands it, with that column's ColumnName, to
' a base helper: GetFieldString for codes, GetFieldlong for Long values, and SetField for all
' writes. Eleven numbered code/value pairs and one extra Long column follow the same shape. Each
' Long column has a read/write property and a read-only overload that forwards a Boolean to
' GetFieldlong. No property here caches a value, so each get and set goes straight to the row's
' cells.
Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Typed RowBase"
    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Code properties are plain strings. Whatever GetFieldString returns for the cell is
        ''' handed back unchanged, and a set writes the given string through SetField with no
        ''' trimming or checks in this class.
        ''' </summary>
        Public Property VarAumCod24() As String
            Get
                ' The cell is picked with the column object from dt760_072, not with a name
                ' string. The ColumnName argument is only passed along to the helper and plays no
                ' part in finding the cell on this line.
                Return GetFieldString(Me(dt760_072.VarAumCod24Column), dt760_072.VarAumCod24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the same column twice, once as the cell and once as bridator name.
                ' Keep the two arguments on the same column, as in every other setter here.
                SetField(Me(dt760_072.VarAumCod24Column), Value, dt760_072.VarAumCod24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value properties come in pairs with the same name: this one reads and writes, and the
        ''' Boolean overload only reads. Because the setter takes no flag, a caller who wants the
        ''' flagged read must write through here and read through the overload.
        ''' </summary>
        Public Property VarAumVal24() As Long
            Get
                ' The literal False pins this getter to one mode of GetFieldlong. Passing True is
                ' only possible through the overload below, so changing this literal would alter
                ' every caller that uses the plain property.
                Return GetFieldlong(Me(dt760_072.VarAumVal24Column), dt760_072.VarAumVal24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No range or sign check is made here, so -5, 0 and Long.MaxValue all reach
                ' SetField unchanged.
                SetField(Me(dt760_072.VarAumVal24Column), Value, dt760_072.VarAumVal24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload is chosen by bridator Boolean argument, and writes go only through
        ''' the parameterless property. Calling it with False matches the parameterless getter,
        ''' which passes False itself.
        ''' </summary>
        Public ReadOnly Property VarAumVal24(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded untouched. For example, VarAumVal24(True) calls
                ' GetFieldlong(cell, name, True), which is the only way to ask for that mode on
                ' this column.
                Return GetFieldlong(Me(dt760_072.VarAumVal24Column), dt760_072.VarAumVal24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The numbered pairs go 24, 25, 29 and later 35, 39. Since each property names its column
        ''' explicitly, the gaps mean nothing for lookups, and adding a pair needs its own columns
        ''' in dt760_072.
        ''' </summary>
        Public Property VarAumCod25() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod25Column), dt760_072.VarAumCod25Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarAumCod25Column), Value, dt760_072.VarAumCod25Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is tied to VarAumCod25 only by its number. No code here reads one to check the
        ''' other, so a value can be set without its code and the reverse.
        ''' </summary>
        Public Property VarAumVal25() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal25Column), dt760_072.VarAumVal25Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarAumVal25Column), Value, dt760_072.VarAumVal25Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same forwarding overload as for pair 24: True or False goes to GetFieldlong, and no
        ''' setter exists under this signature.
        ''' </summary>
        Public ReadOnly Property VarAumVal25(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal25Column), dt760_072.VarAumVal25Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From pair 29 on, the code and value properties repeat the shape of pair 24 exactly, with
        ''' only the column names changing.
        ''' </summary>
        Public Property VarAumCod29() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod29Column), dt760_072.VarAumCod29Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarAumCod29Column), Value, dt760_072.VarAumCod29Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal29() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal29Column), dt760_072.VarAumVal29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarAumVal29Column), Value, dt760_072.VarAumVal29Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal29Column), dt760_072.VarAumVal29Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod30() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod30Column), dt760_072.VarAumCod30Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarAumCod30Column), Value, dt760_072.VarAumCod30Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal30() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal30Column), dt760_072.VarAumVal30Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarAumVal30Column), Value, dt760_072.VarAumVal30Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal30(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal30Column), dt760_072.VarAumVal30Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pairs 30 to 35 form an unbroken run. Each keeps its own two columns, and no property
        ''' reads across pairs.
        ''' </summary>
        Public Property VarAumCod31() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod31Column), dt760_072.VarAumCod31Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarAumCod31Column), Value, dt760_072.VarAumCod31Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal31() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal31Column), dt760_072.VarAumVal31Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarAumVal31Column), Value, dt760_072.VarAumVal31Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal31(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal31Column), dt760_072.VarAumVal31Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod32() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod32Column), dt760_072.VarAumCod32Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarAumCod32Column), Value, dt760_072.VarAumCod32Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal32() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal32Column), dt760_072.VarAumVal32Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarAumVal32Column), Value, dt760_072.VarAumVal32Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal32(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal32Column), dt760_072.VarAumVal32Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod33() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod33Column), dt760_072.VarAumCod33Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarAumCod33Column), Value, dt760_072.VarAumCod33Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal33() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal33Column), dt760_072.VarAumVal33Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarAumVal33Column), Value, dt760_072.VarAumVal33Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal33(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal33Column), dt760_072.VarAumVal33Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod34() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod34Column), dt760_072.VarAumCod34Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarAumCod34Column), Value, dt760_072.VarAumCod34Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal34() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal34Column), dt760_072.VarAumVal34Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarAumVal34Column), Value, dt760_072.VarAumVal34Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal34Column), dt760_072.VarAumVal34Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last entry of the run that starts at 30; the next pair jumps to 39.
        ''' </summary>
        Public Property VarAumCod35() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod35Column), dt760_072.VarAumCod35Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarAumCod35Column), Value, dt760_072.VarAumCod35Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal35() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal35Column), dt760_072.VarAumVal35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarAumVal35Column), Value, dt760_072.VarAumVal35Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal35(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal35Column), dt760_072.VarAumVal35Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pair 39 is the last numbered pair declared before PatrimonioNetto.
        ''' </summary>
        Public Property VarAumCod39() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod39Column), dt760_072.VarAumCod39Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarAumCod39Column), Value, dt760_072.VarAumCod39Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal39() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal39Column), dt760_072.VarAumVal39Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarAumVal39Column), Value, dt760_072.VarAumVal39Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal39(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal39Column), dt760_072.VarAumVal39Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the numbered entries, this Long column has no matching code string. It still
        ''' offers the read/write property plus the read-only overload with the flag.
        ''' </summary>
        Public Property PatrimonioNetto() As Long
            Get
                Return GetFieldlong(Me(dt760_072.PatrimonioNettoColumn), dt760_072.PatrimonioNettoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Stored through the same SetField call as the others. No property here derives it
                ' from the numbered values, so it must be set on its own.
                SetField(Me(dt760_072.PatrimonioNettoColumn), Value, dt760_072.PatrimonioNettoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only path to read this column with the flag set to True.
        ''' </summary>
        Public ReadOnly Property PatrimonioNetto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.PatrimonioNettoColumn), dt760_072.PatrimonioNettoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 40 comes after the net equity property. Declaration order does not affect which
        ''' column a property uses, because each one names bridator column explicitly.
        ''' </summary>
        Public Property VarAumCod40() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod40Column), dt760_072.VarAumCod40Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarAumCod40Column), Value, dt760_072.VarAumCod40Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value for code 40. This closing pair keeps the same getter, setter and overload trio as
        ''' pair 24.
        ''' </summary>
        Public Property VarAumVal40() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal40Column), dt760_072.VarAumVal40Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarAumVal40Column), Value, dt760_072.VarAumVal40Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarAumVal40(ByVal bolNegative As Boolean) As Long
            Get
                ' Final overload in the row class. As with the others, it forwards bolNegative
                ' unchanged and offers no way to write.
                Return GetFieldlong(Me(dt760_072.VarAumVal40Column), dt760_072.VarAumVal40Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

#End Region
End Class
