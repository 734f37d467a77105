' Gives typed read and write access to the columns of one row of the 760_178 table, inside a
' partial dataset class. Every property passes two things to helpers inherited from DataRowBase:
' the row's current cell value (fetched through the row indexer with the column object from
' dt760_178) and that column's name. Getters call a GetField helper chosen by the column's .NET
' type, and setters all go through SetField. Each Decimal or Long column also has a read-only
' overload that forwards a caller-supplied bolNegative flag, while the plain getter always sends
' False.
Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_178
    Inherits DataSetBase
    Partial Public Class _760_178Row
        Inherits DataRowBase

#Region " Column Read Write Properties "

        ''' <summary>
        ''' Decimal is the only type in this row read through GetFieldDec. Every other numeric
        ''' column is a Long or a Short.
        ''' </summary>
        Public Property S401IntAiuto() As Decimal
            Get
                ' The indexer Me(column) reads the value by column object, not by name. The name
                ' argument comes from the same column, so a renamed column stays consistent
                ' without editing this line.
                Return GetFieldDec(Me(dt760_178.S401IntAiutoColumn), dt760_178.S401IntAiutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The raw cell value is passed along with the new value, so SetField receives both
                ' the old and the new value of the field.
                SetField(Me(dt760_178.S401IntAiutoColumn), Value, dt760_178.S401IntAiutoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A second property with the same name is a legal VB overload because it takes a
        ''' parameter. row.S401IntAiuto picks the read-write form, and row.S401IntAiuto(True) picks
        ''' this one. The parameterized form has no setter, so it can't be assigned.
        ''' </summary>
        Public ReadOnly Property S401IntAiuto(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is forwarded unchanged. Calling this with False gives exactly the same
                ' call as the parameterless getter above.
                Return GetFieldDec(Me(dt760_178.S401IntAiutoColumn), dt760_178.S401IntAiutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Amount columns use Long and GetFieldlong. Their pattern matches the Decimal one: False
        ''' in the plain getter and a flag-forwarding read-only overload.
        ''' </summary>
        Public Property S401ImpAiutoSpet() As Long
            Get
                ' The third argument is fixed at False here. Only the overload below lets a caller
                ' choose it.
                Return GetFieldlong(Me(dt760_178.S401ImpAiutoSpetColumn), dt760_178.S401ImpAiutoSpetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S401ImpAiutoSpetColumn), Value, dt760_178.S401ImpAiutoSpetColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S401ImpAiutoSpet(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S401ImpAiutoSpetColumn), dt760_178.S401ImpAiutoSpetColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The six S402ParIva columns are independent String fields with identical accessors. No
        ''' code here ties them together or orders them.
        ''' </summary>
        Public Property S402ParIva1() As String
            Get
                ' GetFieldString takes no negative flag, so String columns have no parameterized
                ' overload.
                Return GetFieldString(Me(dt760_178.S402ParIva1Column), dt760_178.S402ParIva1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S402ParIva1Column), Value, dt760_178.S402ParIva1Column.ColumnName)
            End Set
        End Property
        Public Property S402ParIva2() As String
            Get
                Return GetFieldString(Me(dt760_178.S402ParIva2Column), dt760_178.S402ParIva2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S402ParIva2Column), Value, dt760_178.S402ParIva2Column.ColumnName)
            End Set
        End Property
        Public Property S402ParIva3() As String
            Get
                Return GetFieldString(Me(dt760_178.S402ParIva3Column), dt760_178.S402ParIva3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S402ParIva3Column), Value, dt760_178.S402ParIva3Column.ColumnName)
            End Set
        End Property
        Public Property S402ParIva4() As String
            Get
                Return GetFieldString(Me(dt760_178.S402ParIva4Column), dt760_178.S402ParIva4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S402ParIva4Column), Value, dt760_178.S402ParIva4Column.ColumnName)
            End Set
        End Property
        Public Property S402ParIva5() As String
            Get
                Return GetFieldString(Me(dt760_178.S402ParIva5Column), dt760_178.S402ParIva5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S402ParIva5Column), Value, dt760_178.S402ParIva5Column.ColumnName)
            End Set
        End Property
        Public Property S402ParIva6() As String
            Get
                Return GetFieldString(Me(dt760_178.S402ParIva6Column), dt760_178.S402ParIva6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S402ParIva6Column), Value, dt760_178.S402ParIva6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Codes are Short, so the range is -32768 to 32767. A wider value passed in by a caller
        ''' fails bridator conversion before SetField is reached.
        ''' </summary>
        Public Property S410Codice() As Short
            Get
                ' GetFieldShort also takes no flag, so Short columns such as this code get only
                ' the read-write property.
                Return GetFieldShort(Me(dt760_178.S410CodiceColumn), dt760_178.S410CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_178.S410CodiceColumn), Value, dt760_178.S410CodiceColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Long amount for the S410 group has the same plain and flag-forwarding pair as the
        ''' other Long columns.
        ''' </summary>
        Public Property S410Importo() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S410ImportoColumn), dt760_178.S410ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S410ImportoColumn), Value, dt760_178.S410ImportoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A caller wanting the flag-controlled read of this amount must use this form. Assigning
        ''' through it is a compile error.
        ''' </summary>
        Public ReadOnly Property S410Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S410ImportoColumn), dt760_178.S410ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' c1, c2 and c3 are three separate Long columns with identical accessors. Each has bridator own
        ''' read-only overload with the negative flag.
        ''' </summary>
        Public Property S411c1() As Long
            Get
                ' S411c1, S411c2 and S411c3 map to distinct columns, S411c1Column through
                ' S411c3Column. Copying one accessor to make another needs all three column
                ' references changed together.
                Return GetFieldlong(Me(dt760_178.S411c1Column), dt760_178.S411c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S411c1Column), Value, dt760_178.S411c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S411c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S411c1Column), dt760_178.S411c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S411c2() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S411c2Column), dt760_178.S411c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S411c2Column), Value, dt760_178.S411c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S411c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S411c2Column), dt760_178.S411c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S411c3() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S411c3Column), dt760_178.S411c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S411c3Column), Value, dt760_178.S411c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S411c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S411c3Column), dt760_178.S411c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The year is declared as String, not as a number. It is stored and returned as text, and
        ''' this accessor does not check bridator format or length.
        ''' </summary>
        Public Property S420Anno() As String
            Get
                Return GetFieldString(Me(dt760_178.S420AnnoColumn), dt760_178.S420AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S420AnnoColumn), Value, dt760_178.S420AnnoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The S420 group mixes types: Anno is String, Tipo and NumRata are Short, and SpesaSost,
        ''' Detrazione and ImpRata are Long. Only the Long members get the bolNegative overload.
        ''' </summary>
        Public Property S420Tipo() As Short
            Get
                Return GetFieldShort(Me(dt760_178.S420TipoColumn), dt760_178.S420TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_178.S420TipoColumn), Value, dt760_178.S420TipoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with every Long getter here, the plain form passes False to GetFieldlong.
        ''' </summary>
        Public Property S420SpesaSost() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S420SpesaSostColumn), dt760_178.S420SpesaSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S420SpesaSostColumn), Value, dt760_178.S420SpesaSostColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S420SpesaSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S420SpesaSostColumn), dt760_178.S420SpesaSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S420 Detrazione column is separate from the S421 Detrazione column further down,
        ''' even though the two accessors have the same shape.
        ''' </summary>
        Public Property S420Detrazione() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S420DetrazioneColumn), dt760_178.S420DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S420DetrazioneColumn), Value, dt760_178.S420DetrazioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S420Detrazione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S420DetrazioneColumn), dt760_178.S420DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The instalment number is a Short, so it is read with GetFieldShort and has no flag
        ''' overload.
        ''' </summary>
        Public Property S420NumRata() As Short
            Get
                Return GetFieldShort(Me(dt760_178.S420NumRataColumn), dt760_178.S420NumRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_178.S420NumRataColumn), Value, dt760_178.S420NumRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The instalment amount is a Long, so it gets the usual pair: plain read-write, plus a
        ''' read-only overload that forwards the flag.
        ''' </summary>
        Public Property S420ImpRata() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S420ImpRataColumn), dt760_178.S420ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S420ImpRataColumn), Value, dt760_178.S420ImpRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S420ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S420ImpRataColumn), dt760_178.S420ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S421 group repeats the S420 Anno, Tipo, SpesaSost and Detrazione accessors on its
        ''' own columns. It adds CodFis and has no NumRata or ImpRata.
        ''' </summary>
        Public Property S421Anno() As String
            Get
                Return GetFieldString(Me(dt760_178.S421AnnoColumn), dt760_178.S421AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S421AnnoColumn), Value, dt760_178.S421AnnoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short column with only the read-write form, like S420Tipo.
        ''' </summary>
        Public Property S421Tipo() As Short
            Get
                Return GetFieldShort(Me(dt760_178.S421TipoColumn), dt760_178.S421TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_178.S421TipoColumn), Value, dt760_178.S421TipoColumn.ColumnName)
            End Set
        End Property
        Public Property S421SpesaSost() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S421SpesaSostColumn), dt760_178.S421SpesaSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S421SpesaSostColumn), Value, dt760_178.S421SpesaSostColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S421SpesaSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S421SpesaSostColumn), dt760_178.S421SpesaSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The fiscal-code column is a String and is passed to SetField unchanged. No length or
        ''' format is enforced in this accessor.
        ''' </summary>
        Public Property S421CodFis() As String
            Get
                Return GetFieldString(Me(dt760_178.S421CodFisColumn), dt760_178.S421CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_178.S421CodFisColumn), Value, dt760_178.S421CodFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The last Long column of the row. Like the others, its plain getter sends False and the
        ''' overload below forwards the caller's flag.
        ''' </summary>
        Public Property S421Detrazione() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S421DetrazioneColumn), dt760_178.S421DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_178.S421DetrazioneColumn), Value, dt760_178.S421DetrazioneColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload of S421Detrazione. It is the final accessor in the region, and it
        ''' can't be used to write.
        ''' </summary>
        Public ReadOnly Property S421Detrazione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S421DetrazioneColumn), dt760_178.S421DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

#Region " row event "
#End Region

End Class
