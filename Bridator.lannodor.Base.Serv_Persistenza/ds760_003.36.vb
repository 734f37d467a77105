' Wraps the columns of a typed data row as properties, so callers read and write cells by name
' instead of through raw column lookups. Each numbered item is a pair of properties: a String code
' and a Long value. Each getter hands the cell's stored object and the column name to a base-class
' helper, GetFieldString or GetFieldlong. Each setter passes the current cell, the new value and
' the column name to SetField. Most Long values also have a read-only overload that takes a
' Boolean and passes it on to GetFieldlong, where the plain getter always passes False.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits DataSetBase


    Partial Public Class _760_003Row
        Inherits DataRowBase
        ''' <summary>
        ''' The code half of pair 62. The result depends on how GetFieldString converts the untyped
        ''' cell object, not on this property.
        ''' </summary>
        Public Property VarAumCod62() As String
            Get
                ' Me(column) is the DataRow indexer, so the helper gets the cell as Object, which
                ' may be DBNull. The column name is passed as a separate argument next to the
                ' column's value.
                Return GetFieldString(Me(Me.dt760_003.VarAumCod62Column), Me.dt760_003.VarAumCod62Column.ColumnName)
            End Get
            Set(Value As String)
                ' Visual Basic names are case-insensitive, so lowercase value here is the setter
                ' parameter Value. The old cell comes first and the new value second, so swapping
                ' them would pass the wrong values to SetField.
                Me.SetField(Me(Me.dt760_003.VarAumCod62Column), value, Me.dt760_003.VarAumCod62Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value half of pair 62, typed as Long.
        ''' </summary>
        Public Property VarAumVal62() As Long
            Get
                ' The False here makes row.VarAumVal62 and row.VarAumVal62(False) run the same
                ' call. Only the overload below can pass True.
                Return GetFieldlong(Me(Me.dt760_003.VarAumVal62Column), Me.dt760_003.VarAumVal62Column.ColumnName, False)
            End Get
            Set(Value As Long)
                ' Writing has a single path; the Boolean flag applies only to reads.
                Me.SetField(Me(Me.dt760_003.VarAumVal62Column), value, Me.dt760_003.VarAumVal62Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' In Visual Basic a property can be overloaded by bridator parameter list. This read-only form
        ''' shares bridator name with the read-write property above, and it is selected only when a
        ''' Boolean argument is supplied.
        ''' </summary>
        Public ReadOnly Property VarAumVal62(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarAumVal62Column), Me.dt760_003.VarAumVal62Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property VarAumCod63() As String
            Get
                ' Same code accessor as pair 62, but it must name VarAumCod63Column twice. A copy
                ' that changes only one of the two places would read one column while reporting
                ' another column's name.
                Return GetFieldString(Me(Me.dt760_003.VarAumCod63Column), Me.dt760_003.VarAumCod63Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_003.VarAumCod63Column), value, Me.dt760_003.VarAumCod63Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal63() As Long
            Get
                ' Like the other plain value getters, this one fixes the flag at False.
                Return GetFieldlong(Me(Me.dt760_003.VarAumVal63Column), Me.dt760_003.VarAumVal63Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_003.VarAumVal63Column), value, Me.dt760_003.VarAumVal63Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Gives pair 63 the same flag-forwarding read as pair 62.
        ''' </summary>
        Public ReadOnly Property VarAumVal63(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarAumVal63Column), Me.dt760_003.VarAumVal63Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property VarAumCod65() As String
            Get
                ' Pair numbers jump from 63 to 65 here. Each property names its own column, so the
                ' gap does not change any lookup.
                Return GetFieldString(Me(Me.dt760_003.VarAumCod65Column), Me.dt760_003.VarAumCod65Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_003.VarAumCod65Column), value, Me.dt760_003.VarAumCod65Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal65() As Long
            Get
                ' Reads VarAumVal65Column through the same Long helper as the other value getters.
                Return GetFieldlong(Me(Me.dt760_003.VarAumVal65Column), Me.dt760_003.VarAumVal65Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_003.VarAumVal65Column), value, Me.dt760_003.VarAumVal65Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-forwarding read for pair 65. The overloads are told apart only by their parameter
        ''' list.
        ''' </summary>
        Public ReadOnly Property VarAumVal65(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarAumVal65Column), Me.dt760_003.VarAumVal65Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property VarAumCod66() As String
            Get
                Return GetFieldString(Me(Me.dt760_003.VarAumCod66Column), Me.dt760_003.VarAumCod66Column.ColumnName)
            End Get
            Set(Value As String)
                ' Each write builds the column reference again from dt760_003; the row keeps no
                ' copy of the column.
                Me.SetField(Me(Me.dt760_003.VarAumCod66Column), value, Me.dt760_003.VarAumCod66Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal66() As Long
            Get
                ' Fixed False flag, so this matches VarAumVal66(False).
                Return GetFieldlong(Me(Me.dt760_003.VarAumVal66Column), Me.dt760_003.VarAumVal66Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_003.VarAumVal66Column), value, Me.dt760_003.VarAumVal66Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only Boolean overload for pair 66; it has no setter.
        ''' </summary>
        Public ReadOnly Property VarAumVal66(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarAumVal66Column), Me.dt760_003.VarAumVal66Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property VarAumCod67() As String
            Get
                ' Code accessor for pair 67, built the same way as the earlier pairs.
                Return GetFieldString(Me(Me.dt760_003.VarAumCod67Column), Me.dt760_003.VarAumCod67Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_003.VarAumCod67Column), value, Me.dt760_003.VarAumCod67Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal67() As Long
            Get
                ' Plain read for pair 67 with the flag set to False.
                Return GetFieldlong(Me(Me.dt760_003.VarAumVal67Column), Me.dt760_003.VarAumVal67Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_003.VarAumVal67Column), value, Me.dt760_003.VarAumVal67Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards the caller's flag for pair 67.
        ''' </summary>
        Public ReadOnly Property VarAumVal67(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarAumVal67Column), Me.dt760_003.VarAumVal67Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property VarAumCod68() As String
            Get
                Return GetFieldString(Me(Me.dt760_003.VarAumCod68Column), Me.dt760_003.VarAumCod68Column.ColumnName)
            End Get
            Set(Value As String)
                ' The setter takes a String and hands it to SetField without checking it. Any
                ' limit on length or content is up to SetField or the column.
                Me.SetField(Me(Me.dt760_003.VarAumCod68Column), value, Me.dt760_003.VarAumCod68Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal68() As Long
            Get
                ' Long read for pair 68; same helper and same False flag.
                Return GetFieldlong(Me(Me.dt760_003.VarAumVal68Column), Me.dt760_003.VarAumVal68Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_003.VarAumVal68Column), value, Me.dt760_003.VarAumVal68Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for pair 68.
        ''' </summary>
        Public ReadOnly Property VarAumVal68(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarAumVal68Column), Me.dt760_003.VarAumVal68Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property VarAumCod69() As String
            Get
                ' Last of the VarAum pairs; it follows the same read path.
                Return GetFieldString(Me(Me.dt760_003.VarAumCod69Column), Me.dt760_003.VarAumCod69Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_003.VarAumCod69Column), value, Me.dt760_003.VarAumCod69Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal69() As Long
            Get
                ' Plain read for pair 69.
                Return GetFieldlong(Me(Me.dt760_003.VarAumVal69Column), Me.dt760_003.VarAumVal69Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_003.VarAumVal69Column), value, Me.dt760_003.VarAumVal69Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for pair 69; the same Boolean gives the same result as at the earlier
        ''' pairs only if GetFieldlong treats each column the same way.
        ''' </summary>
        Public ReadOnly Property VarAumVal69(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarAumVal69Column), Me.dt760_003.VarAumVal69Column.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' The VarDim pairs start here. They share the code/value shape and the helpers of the
        ''' VarAum pairs, so a change to the accessor pattern has to be made in both groups.
        ''' </summary>
        Public Property VarDimCod71() As String
            Get
                Return GetFieldString(Me(Me.dt760_003.VarDimCod71Column), Me.dt760_003.VarDimCod71Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod71Column), value, Me.dt760_003.VarDimCod71Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal71() As Long
            Get
                ' Long read for pair 71 through GetFieldlong with the flag set to False.
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal71Column), Me.dt760_003.VarDimVal71Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal71Column), value, Me.dt760_003.VarDimVal71Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for pair 71.
        ''' </summary>
        Public ReadOnly Property VarDimVal71(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal71Column), Me.dt760_003.VarDimVal71Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property VarDimCod73() As String
            Get
                ' Code accessor for pair 73; the numbers jump from 71 to 73.
                Return GetFieldString(Me(Me.dt760_003.VarDimCod73Column), Me.dt760_003.VarDimCod73Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod73Column), value, Me.dt760_003.VarDimCod73Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal73() As Long
            Get
                ' Plain read for pair 73.
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal73Column), Me.dt760_003.VarDimVal73Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal73Column), value, Me.dt760_003.VarDimVal73Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative for pair 73.
        ''' </summary>
        Public ReadOnly Property VarDimVal73(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal73Column), Me.dt760_003.VarDimVal73Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property VarDimCod75() As String
            Get
                ' Code accessor for pair 75.
                Return GetFieldString(Me(Me.dt760_003.VarDimCod75Column), Me.dt760_003.VarDimCod75Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod75Column), value, Me.dt760_003.VarDimCod75Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal75() As Long
            Get
                ' Plain Long read for pair 75.
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal75Column), Me.dt760_003.VarDimVal75Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal75Column), value, Me.dt760_003.VarDimVal75Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for pair 75.
        ''' </summary>
        Public ReadOnly Property VarDimVal75(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal75Column), Me.dt760_003.VarDimVal75Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property VarDimCod76() As String
            Get
                ' Code accessor for pair 76.
                Return GetFieldString(Me(Me.dt760_003.VarDimCod76Column), Me.dt760_003.VarDimCod76Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod76Column), value, Me.dt760_003.VarDimCod76Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal76() As Long
            Get
                ' Plain read for pair 76, with False fixed.
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal76Column), Me.dt760_003.VarDimVal76Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal76Column), value, Me.dt760_003.VarDimVal76Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for pair 76.
        ''' </summary>
        Public ReadOnly Property VarDimVal76(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal76Column), Me.dt760_003.VarDimVal76Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property VarDimCod77() As String
            Get
                ' Code accessor for pair 77, the last pair in the row.
                Return GetFieldString(Me(Me.dt760_003.VarDimCod77Column), Me.dt760_003.VarDimCod77Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod77Column), value, Me.dt760_003.VarDimCod77Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal77() As Long
            Get
                ' Reads pair 77 with the flag fixed at False, like the other plain value getters.
                Return GetFieldlong(Me(Me.dt760_003.VarDimVal77Column), Me.dt760_003.VarDimVal77Column.ColumnName, False)
            End Get
            Set(Value As Long)
                ' The setter writes the whole Long through SetField, the same as the other value
                ' setters.
                Me.SetField(Me(Me.dt760_003.VarDimVal77Column), value, Me.dt760_003.VarDimVal77Column.ColumnName)
            End Set
        End Property


    End Class

End Class
