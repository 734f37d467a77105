' Adds typed accessors for a run of numbered code and amount column pairs to the row class of the
' ds760_355 dataset. Each accessor gets its DataColumn through the row's dt760_355 reference and
' reads the cell through the row indexer. It then passes the cell, the value and the column name
' to the inherited GetFieldString, GetFieldlong or SetField helpers, which do all conversion.
' Amount columns have two getters: a parameterless one that fixes the sign flag to False, and a
' read-only overload that forwards the caller's flag. No fields are declared here, so the only
' state involved is the DataRow itself and the accessors can be called in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_355

    Inherits DataSetBase

    Partial Public Class _760_355Row

        Inherits DataRowBase


        ''' <summary>
        ''' The code and amount of a slot live in separate columns, so setting this code leaves
        ''' F31_VarAumVal33 as it was. A caller changing both must assign each property.
        ''' </summary>
        Public Property F31_VarAumCod33() As String
            Get
                ' The current cell value is fetched through the row indexer and handed to the base
                ' helper together with the column name. Any conversion, DBNull included, is left
                ' to that helper; this property adds none of bridator own.
                Return Me.GetFieldString(Me(Me.dt760_355.F31_VarAumCod33Column), Me.dt760_355.F31_VarAumCod33Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The indexer read Me(column) runs before SetField is entered, so the helper
                ' receives the cell's current value along with the new value and the column name.
                Me.SetField(Me(Me.dt760_355.F31_VarAumCod33Column), value, Me.dt760_355.F31_VarAumCod33Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the Long amount for slot 33. The setter passes the Long through as it is. The
        ''' getter always passes False as the sign flag, so reading this property takes exactly the
        ''' same path as F31_VarAumVal33(False).
        ''' </summary>
        Public Property F31_VarAumVal33() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal33Column), Me.dt760_355.F31_VarAumVal33Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning 1500 here hands SetField the current cell value, 1500, and the name of
                ' F31_VarAumVal33Column. Any change to how the number is stored is left to that
                ' helper.
                Me.SetField(Me(Me.dt760_355.F31_VarAumVal33Column), value, Me.dt760_355.F31_VarAumVal33Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB accepts this read-only overload beside the parameterless property of the same name
        ''' because the two signatures differ. Callers choose it by supplying the flag, as in
        ''' row.F31_VarAumVal33(True).
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal33(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes to GetFieldlong unchanged, and this overload does no sign handling
                ' of its own. With False it returns the same result as the parameterless getter.
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal33Column), Me.dt760_355.F31_VarAumVal33Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 34 repeats the slot 33 pattern: a code, a stored amount and a read-only overload
        ''' taking the sign flag. Every line names bridator own numbered column. A copied block must have
        ''' each column reference renamed, or it reads and writes the previous slot's cell.
        ''' </summary>
        Public Property F31_VarAumCod34() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F31_VarAumCod34Column), Me.dt760_355.F31_VarAumCod34Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F31_VarAumCod34Column), value, Me.dt760_355.F31_VarAumCod34Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal34() As Long
            Get
                ' The hard-coded False here is the only difference from the overload below.
                ' Changing it would change every read that omits the flag.
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal34Column), Me.dt760_355.F31_VarAumVal34Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F31_VarAumVal34Column), value, Me.dt760_355.F31_VarAumVal34Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because this overload is ReadOnly, the flag cannot be used on writes. Values written
        ''' through F31_VarAumVal34 are read back here with whatever flag the caller chooses.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal34Column), Me.dt760_355.F31_VarAumVal34Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 35 uses the same layout. The numbers in these names are not consecutive, since slot
        ''' 39 follows directly after 35.
        ''' </summary>
        Public Property F31_VarAumCod35() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F31_VarAumCod35Column), Me.dt760_355.F31_VarAumCod35Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F31_VarAumCod35Column), value, Me.dt760_355.F31_VarAumCod35Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal35() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal35Column), Me.dt760_355.F31_VarAumVal35Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F31_VarAumVal35Column), value, Me.dt760_355.F31_VarAumVal35Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the flagged read for slot 35. It reaches the same cell as the parameterless
        ''' getter above and differs only in the flag passed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal35Column), Me.dt760_355.F31_VarAumVal35Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each accessor names its column twice, once for the indexer and once for ColumnName. Both
        ''' must point at the same column when editing, or the helper would report one name while
        ''' handling another cell.
        ''' </summary>
        Public Property F31_VarAumCod39() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F31_VarAumCod39Column), Me.dt760_355.F31_VarAumCod39Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F31_VarAumCod39Column), value, Me.dt760_355.F31_VarAumCod39Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal39() As Long
            Get
                ' The false passed here is the default for the parameterless read, as in the other
                ' amount getters.
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal39Column), Me.dt760_355.F31_VarAumVal39Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F31_VarAumVal39Column), value, Me.dt760_355.F31_VarAumVal39Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Callers that need the flag for slot 39 must use this form, because the settable property
        ''' never forwards one.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal39(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal39Column), Me.dt760_355.F31_VarAumVal39Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slots 40 through 46 repeat the code, amount and flagged-read pattern, changing only the
        ''' number.
        ''' </summary>
        Public Property F31_VarAumCod40() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F31_VarAumCod40Column), Me.dt760_355.F31_VarAumCod40Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F31_VarAumCod40Column), value, Me.dt760_355.F31_VarAumCod40Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With Option Strict Off, assigning a Double or String to this Long setter compiles, and
        ''' VB converts it at the call site before SetField sees it. For example, 12.5 becomes 12
        ''' and 13.5 becomes 14 under banker's rounding, while a non-numeric string raises
        ''' InvalidCastException.
        ''' </summary>
        Public Property F31_VarAumVal40() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal40Column), Me.dt760_355.F31_VarAumVal40Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F31_VarAumVal40Column), value, Me.dt760_355.F31_VarAumVal40Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal40(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal40Column), Me.dt760_355.F31_VarAumVal40Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the code for slot 41. Reads go through GetFieldString, so a caller sees whatever
        ''' that helper returns for an empty or null cell rather than the raw cell value.
        ''' </summary>
        Public Property F31_VarAumCod41() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F31_VarAumCod41Column), Me.dt760_355.F31_VarAumCod41Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F31_VarAumCod41Column), value, Me.dt760_355.F31_VarAumCod41Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal41() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal41Column), Me.dt760_355.F31_VarAumVal41Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F31_VarAumVal41Column), value, Me.dt760_355.F31_VarAumVal41Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This forwards bolNegative for slot 41 in the same way as the other flagged reads.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal41Column), Me.dt760_355.F31_VarAumVal41Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F31_VarAumCod42() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F31_VarAumCod42Column), Me.dt760_355.F31_VarAumCod42Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F31_VarAumCod42Column), value, Me.dt760_355.F31_VarAumCod42Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the amount for slot 42. Its getter and setter use the same column object, so a
        ''' value written here is the one the next read receives from the cell.
        ''' </summary>
        Public Property F31_VarAumVal42() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal42Column), Me.dt760_355.F31_VarAumVal42Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F31_VarAumVal42Column), value, Me.dt760_355.F31_VarAumVal42Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal42(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal42Column), Me.dt760_355.F31_VarAumVal42Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F31_VarAumCod43() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F31_VarAumCod43Column), Me.dt760_355.F31_VarAumCod43Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F31_VarAumCod43Column), value, Me.dt760_355.F31_VarAumCod43Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' In the slot 43 amount, the setter takes a Long, but the cell value passed alongside it
        ''' comes straight from the indexer without conversion.
        ''' </summary>
        Public Property F31_VarAumVal43() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal43Column), Me.dt760_355.F31_VarAumVal43Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F31_VarAumVal43Column), value, Me.dt760_355.F31_VarAumVal43Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal43(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal43Column), Me.dt760_355.F31_VarAumVal43Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the code for slot 44. Like every code setter here, it does no length or content
        ''' check of its own before calling SetField.
        ''' </summary>
        Public Property F31_VarAumCod44() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F31_VarAumCod44Column), Me.dt760_355.F31_VarAumCod44Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F31_VarAumCod44Column), value, Me.dt760_355.F31_VarAumCod44Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal44() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal44Column), Me.dt760_355.F31_VarAumVal44Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F31_VarAumVal44Column), value, Me.dt760_355.F31_VarAumVal44Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal44(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal44Column), Me.dt760_355.F31_VarAumVal44Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 45 follows the same pattern. When copying it, every dt760_355 reference must be
        ''' changed to the new column.
        ''' </summary>
        Public Property F31_VarAumCod45() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F31_VarAumCod45Column), Me.dt760_355.F31_VarAumCod45Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F31_VarAumCod45Column), value, Me.dt760_355.F31_VarAumCod45Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal45() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal45Column), Me.dt760_355.F31_VarAumVal45Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F31_VarAumVal45Column), value, Me.dt760_355.F31_VarAumVal45Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal45(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal45Column), Me.dt760_355.F31_VarAumVal45Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the code for slot 46. The getter relies on the helper receiving the column name,
        ''' which is the only text identifying the cell to GetFieldString.
        ''' </summary>
        Public Property F31_VarAumCod46() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F31_VarAumCod46Column), Me.dt760_355.F31_VarAumCod46Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F31_VarAumCod46Column), value, Me.dt760_355.F31_VarAumCod46Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal46() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal46Column), Me.dt760_355.F31_VarAumVal46Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F31_VarAumVal46Column), value, Me.dt760_355.F31_VarAumVal46Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the flagged read for slot 46. Within each slot, the setter and both getters
        ''' share one column.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal46(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal46Column), Me.dt760_355.F31_VarAumVal46Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the code for slot 47, the last accessor in the row class here. It is read and
        ''' written the same way as the other code columns.
        ''' </summary>
        Public Property F31_VarAumCod47() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F31_VarAumCod47Column), Me.dt760_355.F31_VarAumCod47Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Validation of the slot 47 code string is left to SetField, as for every setter
                ' in this class.
                Me.SetField(Me(Me.dt760_355.F31_VarAumCod47Column), value, Me.dt760_355.F31_VarAumCod47Column.ColumnName)
            End Set
        End Property

    End Class

End Class
