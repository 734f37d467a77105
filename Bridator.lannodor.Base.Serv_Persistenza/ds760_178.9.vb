' Gives a row of the dt760_178 table typed, named access to its columns. Each property finds its
' value in the row through the column object that dt760_178 exposes. It then hands that value,
' with the column's name, to a GetFieldString, GetFieldlong or SetField helper inherited from
' DataRowBase. The columns come in three blocks, S21, S22 and S23, each with five String fields c1
' to c5 and one Long field c6, followed by eight Long columns S24 to S31. Most Long columns also
' have a read-only overload taking bolNegative, which calls the same helper with the caller's flag
' instead of the False that the plain getter passes. No property keeps state of its own: every
' value lives in the row, so reads and writes through different instances of these properties on
' the same row see the same data.
Imports System.Data.SqlTypes

Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase
Imports Bridator.Framework.Base.Serv_DefBase.DataTableBase
Imports Bridator.Framework.Base.Serv_DefBase.DataRowBase

Imports System.Data.SqlClient


Partial Public Class ds760_178
    Inherits DataSetBase

#Region "   TableAdapter"
    Partial Public Class _760_178Row
        Inherits DataRowBase
#Region "   Class Proprieties"
        ''' <summary>
        ''' Each String property looks up its column through dt760_178 twice: once to index into the
        ''' row and once to read its ColumnName. Changing which column a property points to
        ''' therefore means changing both references together, or the helper would receive one
        ''' column's value under another column's name.
        ''' </summary>
        Public Property S21c1() As String
            Get
                ' Reads the current value held by this row for the column, and leaves the
                ' conversion to String to GetFieldString, including what is returned when the row
                ' holds no value.
                Return GetFieldString(Me(dt760_178.S21c1Column), dt760_178.S21c1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writes through SetField rather than assigning the row slot directly, so whatever
                ' the base class does on a write is applied the same way for every property in
                ' this class.
                SetField(Me(dt760_178.S21c1Column), value, dt760_178.S21c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S21c2 to S21c5 repeat the S21c1 pattern against their own columns. Each getter and its
        ''' setter must name the same column, or a value written through one property would be read
        ''' back through another.
        ''' </summary>
        Public Property S21c2() As String
            Get
                Return GetFieldString(Me(dt760_178.S21c2Column), dt760_178.S21c2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S21c2Column), value, dt760_178.S21c2Column.ColumnName)
            End Set
        End Property
        Public Property S21c3() As String
            Get
                Return GetFieldString(Me(dt760_178.S21c3Column), dt760_178.S21c3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S21c3Column), value, dt760_178.S21c3Column.ColumnName)
            End Set
        End Property
        Public Property S21c4() As String
            Get
                Return GetFieldString(Me(dt760_178.S21c4Column), dt760_178.S21c4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S21c4Column), value, dt760_178.S21c4Column.ColumnName)
            End Set
        End Property
        Public Property S21c5() As String
            Get
                Return GetFieldString(Me(dt760_178.S21c5Column), dt760_178.S21c5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S21c5Column), value, dt760_178.S21c5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First Long column of the S21 block. Its plain getter always passes False as the third
        ''' argument to GetFieldlong, so a caller that needs the flag set must use the indexed
        ''' overload that follows.
        ''' </summary>
        Public Property S21c6() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S21c6Column), dt760_178.S21c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Stores the Long through the same SetField that the String columns use, so the
                ' helper receives the value in whatever type the property declares.
                SetField(Me(dt760_178.S21c6Column), value, dt760_178.S21c6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only because the flag only affects how the value is read back. VB resolves S21c6
        ''' with no argument to the read-write property and S21c6(True) or S21c6(False) to this one,
        ''' and S21c6(False) returns the same as the plain getter.
        ''' </summary>
        Public ReadOnly Property S21c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S21c6Column), dt760_178.S21c6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S22 block mirrors S21 column for column: five String properties and one Long, each
        ''' bound to the S22 column of dt760_178 with the matching suffix.
        ''' </summary>
        Public Property S22c1() As String
            Get
                Return GetFieldString(Me(dt760_178.S22c1Column), dt760_178.S22c1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S22c1Column), value, dt760_178.S22c1Column.ColumnName)
            End Set
        End Property
        Public Property S22c2() As String
            Get
                Return GetFieldString(Me(dt760_178.S22c2Column), dt760_178.S22c2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S22c2Column), value, dt760_178.S22c2Column.ColumnName)
            End Set
        End Property
        Public Property S22c3() As String
            Get
                Return GetFieldString(Me(dt760_178.S22c3Column), dt760_178.S22c3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S22c3Column), value, dt760_178.S22c3Column.ColumnName)
            End Set
        End Property
        Public Property S22c4() As String
            Get
                Return GetFieldString(Me(dt760_178.S22c4Column), dt760_178.S22c4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S22c4Column), value, dt760_178.S22c4Column.ColumnName)
            End Set
        End Property
        Public Property S22c5() As String
            Get
                Return GetFieldString(Me(dt760_178.S22c5Column), dt760_178.S22c5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S22c5Column), value, dt760_178.S22c5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S22c6 keeps the same split as S21c6: the plain getter passes False, and the overload
        ''' below forwards the caller's flag unchanged.
        ''' </summary>
        Public Property S22c6() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S22c6Column), dt760_178.S22c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S22c6Column), value, dt760_178.S22c6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S22c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S22c6Column), dt760_178.S22c6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S23 is the last of the three six-column blocks. When copying a property from another
        ''' block, change every dt760_178 reference in it, both the row index and the ColumnName
        ''' argument, in the getter and in the setter.
        ''' </summary>
        Public Property S23c1() As String
            Get
                Return GetFieldString(Me(dt760_178.S23c1Column), dt760_178.S23c1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S23c1Column), value, dt760_178.S23c1Column.ColumnName)
            End Set
        End Property
        Public Property S23c2() As String
            Get
                Return GetFieldString(Me(dt760_178.S23c2Column), dt760_178.S23c2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S23c2Column), value, dt760_178.S23c2Column.ColumnName)
            End Set
        End Property
        Public Property S23c3() As String
            Get
                Return GetFieldString(Me(dt760_178.S23c3Column), dt760_178.S23c3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S23c3Column), value, dt760_178.S23c3Column.ColumnName)
            End Set
        End Property
        Public Property S23c4() As String
            Get
                Return GetFieldString(Me(dt760_178.S23c4Column), dt760_178.S23c4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S23c4Column), value, dt760_178.S23c4Column.ColumnName)
            End Set
        End Property
        Public Property S23c5() As String
            Get
                Return GetFieldString(Me(dt760_178.S23c5Column), dt760_178.S23c5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S23c5Column), value, dt760_178.S23c5Column.ColumnName)
            End Set
        End Property
        Public Property S23c6() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S23c6Column), dt760_178.S23c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S23c6Column), value, dt760_178.S23c6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read-only overload as the other c6 columns, resolved by its Boolean argument
        ''' against the read-write S23c6 above.
        ''' </summary>
        Public ReadOnly Property S23c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S23c6Column), dt760_178.S23c6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From S24 onward each column is a single Long with no c1 to c6 subdivision. Each, like
        ''' the c6 columns, pairs a read-write property with a bolNegative overload.
        ''' </summary>
        Public Property S24() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S24Column), dt760_178.S24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S24Column), value, dt760_178.S24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Example: S24 and S24(False) both reach GetFieldlong with False, so they return the same
        ''' value for the same row; only S24(True) hands the helper a different flag.
        ''' </summary>
        Public ReadOnly Property S24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S24Column), dt760_178.S24Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S25() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S25Column), dt760_178.S25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S25Column), value, dt760_178.S25Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S25(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S25Column), dt760_178.S25Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S25 to S30 keep the same pair. The two forms share a name and differ only by parameter
        ''' list, so renaming one of them without the other breaks the overload pairing.
        ''' </summary>
        Public Property S26() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S26Column), dt760_178.S26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S26Column), value, dt760_178.S26Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S26(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S26Column), dt760_178.S26Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S27() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S27Column), dt760_178.S27Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S27Column), value, dt760_178.S27Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S27(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S27Column), dt760_178.S27Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S28() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S28Column), dt760_178.S28Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S28Column), value, dt760_178.S28Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S28(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S28Column), dt760_178.S28Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S29() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S29Column), dt760_178.S29Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S29Column), value, dt760_178.S29Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S29(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S29Column), dt760_178.S29Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S30 is the last column with a bolNegative overload; its plain getter and setter follow
        ''' the same pattern as S24.
        ''' </summary>
        Public Property S30() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S30Column), dt760_178.S30Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S30Column), value, dt760_178.S30Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S30(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S30Column), dt760_178.S30Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S31 has only the read-write form: reading it always passes False to GetFieldlong, and no
        ''' S31(bolNegative) form exists in this class.
        ''' </summary>
        Public Property S31() As Long
            Get
                Return GetFieldlong(Me(dt760_178.S31Column), dt760_178.S31Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S31Column), value, dt760_178.S31Column.ColumnName)
            End Set
        End Property
#End Region
    End Class
#End Region
End Class
