' Exposes the columns of a _760_097 row as typed properties, so callers read and write the row
' through Long, Decimal and String members instead of raw column indexing. Every getter fetches
' the raw cell with Me.Item, using a column object taken from dt760_097. It hands that cell and
' the column's name to a GetField helper of DataRowBase, and every setter hands the current cell,
' the new value and the name to SetField. Numeric columns come in pairs: a read-write property
' that passes False as the Boolean flag, and a read-only overload that forwards the caller's flag.
' String columns have no such overload.
Option Strict Off
Option Explicit On

Partial Public Class ds760_097
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_097Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' U6Prec is the plain half of a column pair: reads go through GetFieldlong with the flag
        ''' fixed to False, so U6Prec and U6Prec(False) always return the same value.
        ''' </summary>
        Public Property U6Prec() As Long
            Get
                ' Under Option Strict Off, whatever GetFieldlong returns is converted implicitly
                ' to Long at this Return; turning Option Strict on may require explicit casts here
                ' if the helper returns a wider type.
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.U6PrecColumn), Me.dt760_097.U6PrecColumn.ColumnName, False)
            End Get
            Set
                ' The setter does not write through Me.Item directly; it passes the current cell,
                ' the new value and the column name to SetField, so whatever happens on assignment
                ' is decided by that helper.
                Me.SetField(Me.Item(Me.dt760_097.U6PrecColumn), value, Me.dt760_097.U6PrecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload for callers that need to choose the Boolean flag; it has no setter,
        ''' so writes always go through the parameterless U6Prec.
        ''' </summary>
        Public ReadOnly Property U6Prec(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.U6PrecColumn), Me.dt760_097.U6PrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' U7Prec follows the same pair pattern; for example, a Decimal 2.5 assigned to it under
        ''' Option Strict Off converts to Long with banker's rounding and stores 2, while 3.5 stores
        ''' 4.
        ''' </summary>
        Public Property U7Prec() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.U7PrecColumn), Me.dt760_097.U7PrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.U7PrecColumn), value, Me.dt760_097.U7PrecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' U7Prec(True) differs from U7Prec only in the flag handed to GetFieldlong; any difference
        ''' in the result comes from that helper.
        ''' </summary>
        Public ReadOnly Property U7Prec(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.U7PrecColumn), Me.dt760_097.U7PrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long here is 64-bit, so values up to 9,223,372,036,854,775,807 fit, and an Integer
        ''' argument widens to it without loss.
        ''' </summary>
        Public Property U8Prec() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.U8PrecColumn), Me.dt760_097.U8PrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.U8PrecColumn), value, Me.dt760_097.U8PrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U8Prec(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.U8PrecColumn), Me.dt760_097.U8PrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' With Option Strict off, a String such as "12" assigned to U9Prec converts to 12 at the
        ''' call site, while a non-numeric string throws InvalidCastException before SetField is
        ''' reached.
        ''' </summary>
        Public Property U9Prec() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.U9PrecColumn), Me.dt760_097.U9PrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.U9PrecColumn), value, Me.dt760_097.U9PrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U9Prec(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.U9PrecColumn), Me.dt760_097.U9PrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each column object is read as a named member of dt760_097, so adding a column to this
        ''' row means adding the matching Column member there and a property pair here.
        ''' </summary>
        Public Property U11Prec() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.U11PrecColumn), Me.dt760_097.U11PrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.U11PrecColumn), value, Me.dt760_097.U11PrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U11Prec(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.U11PrecColumn), Me.dt760_097.U11PrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Every accessor resolves its column through Me.dt760_097 on each access rather than
        ''' caching it, so the row always uses whatever column objects that member currently
        ''' returns.
        ''' </summary>
        Public Property TotCreCorrA3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.TotCreCorrA3Column), Me.dt760_097.TotCreCorrA3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.TotCreCorrA3Column), value, Me.dt760_097.TotCreCorrA3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreCorrA3(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.TotCreCorrA3Column), Me.dt760_097.TotCreCorrA3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCrePrec() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.TotCrePrecColumn), Me.dt760_097.TotCrePrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.TotCrePrecColumn), value, Me.dt760_097.TotCrePrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCrePrec(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.TotCrePrecColumn), Me.dt760_097.TotCrePrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TrasfF24_5, TrasfF24_6 and TrasfF24_7 are separate columns with separate column objects,
        ''' not positions in an array, so each needs its own property pair.
        ''' </summary>
        Public Property TrasfF24_5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.TrasfF24_5Column), Me.dt760_097.TrasfF24_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.TrasfF24_5Column), value, Me.dt760_097.TrasfF24_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_5(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.TrasfF24_5Column), Me.dt760_097.TrasfF24_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' IRataC switches to Decimal and GetFieldDec; a Long or Integer assigned here widens
        ''' exactly, so 150 becomes 150D, while a Double is converted under Option Strict Off and
        ''' throws OverflowException beyond Decimal's range.
        ''' </summary>
        Public Property IRataC() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_097.IRataCColumn), Me.dt760_097.IRataCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.IRataCColumn), value, Me.dt760_097.IRataCColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This flagged overload mirrors the Long ones but calls GetFieldDec, so IRataC(False)
        ''' equals IRataC.
        ''' </summary>
        Public ReadOnly Property IRataC(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_097.IRataCColumn), Me.dt760_097.IRataCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' IIRataC and IIIRataC repeat the IRataC pattern on their own columns; the three
        ''' properties share no value.
        ''' </summary>
        Public Property IIRataC() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_097.IIRataCColumn), Me.dt760_097.IIRataCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.IIRataCColumn), value, Me.dt760_097.IIRataCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IIRataC(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_097.IIRataCColumn), Me.dt760_097.IIRataCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IIIRataC() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_097.IIIRataCColumn), Me.dt760_097.IIIRataCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.IIIRataCColumn), value, Me.dt760_097.IIIRataCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IIIRataC(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_097.IIIRataCColumn), Me.dt760_097.IIIRataCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' String columns such as AnnoC use GetFieldString, which takes no Boolean flag, so there
        ''' is no overload; a number assigned here, such as 42, converts to "42" because Option
        ''' Strict is off.
        ''' </summary>
        Public Property AnnoC() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_097.AnnoCColumn), Me.dt760_097.AnnoCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.AnnoCColumn), value, Me.dt760_097.AnnoCColumn.ColumnName)
            End Set
        End Property
        
        Public Property TrasfF24_6() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.TrasfF24_6Column), Me.dt760_097.TrasfF24_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.TrasfF24_6Column), value, Me.dt760_097.TrasfF24_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_6(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.TrasfF24_6Column), Me.dt760_097.TrasfF24_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' D150Euro is stored as Long, so a fractional amount assigned to it is rounded on
        ''' conversion with banker's rounding: 10.5 becomes 10 and 11.5 becomes 12.
        ''' </summary>
        Public Property D150Euro() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.D150EuroColumn), Me.dt760_097.D150EuroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.D150EuroColumn), value, Me.dt760_097.D150EuroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D150Euro(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.D150EuroColumn), Me.dt760_097.D150EuroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The Anno members are Strings rather than numbers, so comparing or sorting them is
        ''' textual unless a caller converts them first.
        ''' </summary>
        Public Property AnnoCosD1() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_097.AnnoCosD1Column), Me.dt760_097.AnnoCosD1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.AnnoCosD1Column), value, Me.dt760_097.AnnoCosD1Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoSpeC8() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_097.AnnoSpeC8Column), Me.dt760_097.AnnoSpeC8Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.AnnoSpeC8Column), value, Me.dt760_097.AnnoSpeC8Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RettCredito is also a String column, read through GetFieldString and written through
        ''' SetField in the same way as the Anno members.
        ''' </summary>
        Public Property RettCredito() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_097.RettCreditoColumn), Me.dt760_097.RettCreditoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.RettCreditoColumn), value, Me.dt760_097.RettCreditoColumn.ColumnName)
            End Set
        End Property
        
        Public Property AnnoSosSpe() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_097.AnnoSosSpeColumn), Me.dt760_097.AnnoSosSpeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.AnnoSosSpeColumn), value, Me.dt760_097.AnnoSosSpeColumn.ColumnName)
            End Set
        End Property
        
        Public Property TrasfF24_7() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.TrasfF24_7Column), Me.dt760_097.TrasfF24_7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.TrasfF24_7Column), value, Me.dt760_097.TrasfF24_7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_097.TrasfF24_7Column), Me.dt760_097.TrasfF24_7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AnnoInv62() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_097.AnnoInv62Column), Me.dt760_097.AnnoInv62Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.AnnoInv62Column), value, Me.dt760_097.AnnoInv62Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoRicCreImpE9() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_097.AnnoRicCreImpE9Column), Me.dt760_097.AnnoRicCreImpE9Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.AnnoRicCreImpE9Column), value, Me.dt760_097.AnnoRicCreImpE9Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with every String accessor here, the setter forwards to the same SetField used by the
        ''' Long and Decimal columns, so one helper handles writes for all three value types.
        ''' </summary>
        Public Property AnnoRifCreD8() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_097.AnnoRifCreD8Column), Me.dt760_097.AnnoRifCreD8Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_097.AnnoRifCreD8Column), value, Me.dt760_097.AnnoRifCreD8Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
