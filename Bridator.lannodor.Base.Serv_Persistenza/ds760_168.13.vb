' Gives typed Int64 access to the numbered Tot_S1 code columns of one row in ds760_168, whose row
' class derives from DataRowBase. Each code has a read-write property and a ReadOnly overload that
' takes a Boolean. Every read goes through GetFieldlong and every write through SetField, and both
' get the row's value for the column and that column's name. The column objects come from
' dt760_168 on each call, so the row keeps no column state of its own. Option Strict Off lets any
' conversion a getter's Return needs into Int64 happen implicitly at run time, so a type mismatch
' there shows up as a runtime error rather than a compile error.
Option Strict Off
Option Explicit On


Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_168
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region " Classe _760_168Row "
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_168Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Costanti "
        ' Costanti  - Tabella [dbo].[760_168]
#End Region
#Region " Properties "

        ''' <summary>
        ''' The codes come in ascending order with gaps: 20, 24, 28, 34, 38, then 41 to 45, 48 to
        ''' 51, 53 to 55, and 57, which makes eighteen in all. A number outside that list, such as
        ''' 21 or 46, has no accessor in this row.
        ''' </summary>
        Public Property Tot_S1_Cod20() As Int64
            Get
                ' Passing False makes this getter equivalent to the overload below called with
                ' bolNegative False. The column object selects the value, and bridator ColumnName
                ' is passed separately. When a block is copied for a new code, both must name
                ' the same column, or one column's value is handled under another column's
                ' name.
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod20Column), dt760_168.Tot_S1_Cod20Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Me(column) here is the value the row holds before the assignment (DBNull.Value
                ' when the field is null), not the column itself, and value is the new number. Any
                ' validation or change handling on assignment happens inside SetField. Writing
                ' through the row's indexer directly would skip SetField altogether.
                Me.SetField(Me(dt760_168.Tot_S1_Cod20Column), value, dt760_168.Tot_S1_Cod20Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ReadOnly overload that differs from the property above only by bridator Boolean
        ''' parameter. Only the parameterless form can be assigned to.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod20(ByVal bolNegative As Boolean) As Int64
            Get
                ' The Boolean is passed unchanged as GetFieldlong's third argument, so what True
                ' changes is decided there. The overloads are told apart by their argument lists,
                ' so row.Tot_S1_Cod20(True) binds to this getter and row.Tot_S1_Cod20 binds to the
                ' read-write property.
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod20Column), dt760_168.Tot_S1_Cod20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod24() As Int64
            Get
                ' Me(column) looks the value up by column object, not by name, so the column must
                ' belong to the table this row is in. A column from another DataTable makes the
                ' indexer throw ArgumentException, even if it has the same name, and GetFieldlong
                ' is never reached.
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod24Column), dt760_168.Tot_S1_Cod24Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Assigning 0 still calls SetField with 0, because nothing here maps 0 to null or
                ' skips the write. Since value is typed Int64, these setters cannot store DBNull.
                Me.SetField(Me(dt760_168.Tot_S1_Cod24Column), value, dt760_168.Tot_S1_Cod24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod24(ByVal bolNegative As Boolean) As Int64
            Get
                ' On a row whose state is Deleted, Me(column) throws
                ' DeletedRowInaccessibleException, because a deleted row has no current version.
                ' The exception is raised before GetFieldlong runs.
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod24Column), dt760_168.Tot_S1_Cod24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod28() As Int64
            Get
                ' A null field reaches GetFieldlong as DBNull.Value, not as Nothing, so turning it
                ' into an Int64 is left entirely to GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod28Column), dt760_168.Tot_S1_Cod28Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The parameter is Int64, so a value above Int32.MaxValue, such as 3,000,000,000,
                ' reaches SetField unchanged. Whether the column can hold it is not checked here.
                Me.SetField(Me(dt760_168.Tot_S1_Cod28Column), value, dt760_168.Tot_S1_Cod28Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' With Option Strict Off, a call on a row held as Object, such as obj.Tot_S1_Cod28(True),
        ''' is bound late at run time. A misspelt or missing code number then fails only when that
        ''' line executes.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod28(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod28Column), dt760_168.Tot_S1_Cod28Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod34() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod34Column), dt760_168.Tot_S1_Cod34Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_168.Tot_S1_Cod34Column), value, dt760_168.Tot_S1_Cod34Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod34(ByVal bolNegative As Boolean) As Int64
            Get
                ' The getter returns the Int64 value type and never Nothing. This property alone
                ' cannot tell a null field apart from whatever number GetFieldlong returns for it.
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod34Column), dt760_168.Tot_S1_Cod34Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod38() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod38Column), dt760_168.Tot_S1_Cod38Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_168.Tot_S1_Cod38Column), value, dt760_168.Tot_S1_Cod38Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod38(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod38Column), dt760_168.Tot_S1_Cod38Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod41() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod41Column), dt760_168.Tot_S1_Cod41Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_168.Tot_S1_Cod41Column), value, dt760_168.Tot_S1_Cod41Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod41(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod41Column), dt760_168.Tot_S1_Cod41Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nothing is cached in the row, and each read calls GetFieldlong again. A change made
        ''' through SetField or through the indexer shows up on the very next read.
        ''' </summary>
        Public Property Tot_S1_Cod42() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod42Column), dt760_168.Tot_S1_Cod42Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_168.Tot_S1_Cod42Column), value, dt760_168.Tot_S1_Cod42Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod42(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod42Column), dt760_168.Tot_S1_Cod42Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod43() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod43Column), dt760_168.Tot_S1_Cod43Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' These setters take no lock. The row's data structures do not serialize
                ' concurrent writes, so callers writing from several threads must synchronize
                ' those writes themselves.
                Me.SetField(Me(dt760_168.Tot_S1_Cod43Column), value, dt760_168.Tot_S1_Cod43Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod43(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod43Column), dt760_168.Tot_S1_Cod43Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod44() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod44Column), dt760_168.Tot_S1_Cod44Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' VB evaluates the arguments before SetField is entered, so Me(column) captures
                ' the value held at call time, before this assignment changes anything.
                Me.SetField(Me(dt760_168.Tot_S1_Cod44Column), value, dt760_168.Tot_S1_Cod44Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod44(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod44Column), dt760_168.Tot_S1_Cod44Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod45() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod45Column), dt760_168.Tot_S1_Cod45Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_168.Tot_S1_Cod45Column), value, dt760_168.Tot_S1_Cod45Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod45(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod45Column), dt760_168.Tot_S1_Cod45Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod48() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod48Column), dt760_168.Tot_S1_Cod48Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_168.Tot_S1_Cod48Column), value, dt760_168.Tot_S1_Cod48Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod48(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod48Column), dt760_168.Tot_S1_Cod48Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod49() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod49Column), dt760_168.Tot_S1_Cod49Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_168.Tot_S1_Cod49Column), value, dt760_168.Tot_S1_Cod49Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod49(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod49Column), dt760_168.Tot_S1_Cod49Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod50() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod50Column), dt760_168.Tot_S1_Cod50Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_168.Tot_S1_Cod50Column), value, dt760_168.Tot_S1_Cod50Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod50(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod50Column), dt760_168.Tot_S1_Cod50Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod51() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod51Column), dt760_168.Tot_S1_Cod51Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_168.Tot_S1_Cod51Column), value, dt760_168.Tot_S1_Cod51Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod51(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod51Column), dt760_168.Tot_S1_Cod51Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod53() As Int64
            Get
                ' If BeginEdit has been called on the row, Me(column) returns the Proposed
                ' version. A read inside an edit therefore sees values set earlier in that edit,
                ' and a setter then hands SetField that proposed value as the current one.
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod53Column), dt760_168.Tot_S1_Cod53Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_168.Tot_S1_Cod53Column), value, dt760_168.Tot_S1_Cod53Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod53(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod53Column), dt760_168.Tot_S1_Cod53Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod54() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod54Column), dt760_168.Tot_S1_Cod54Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_168.Tot_S1_Cod54Column), value, dt760_168.Tot_S1_Cod54Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod54(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod54Column), dt760_168.Tot_S1_Cod54Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod55() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod55Column), dt760_168.Tot_S1_Cod55Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_168.Tot_S1_Cod55Column), value, dt760_168.Tot_S1_Cod55Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod55(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod55Column), dt760_168.Tot_S1_Cod55Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod57() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod57Column), dt760_168.Tot_S1_Cod57Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' No accessor here catches exceptions, so anything GetFieldlong, SetField or the
                ' indexer throws reaches the caller directly.
                Me.SetField(Me(dt760_168.Tot_S1_Cod57Column), value, dt760_168.Tot_S1_Cod57Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod57(ByVal bolNegative As Boolean) As Int64
            Get
                ' Code 57 is the highest code in this row. Any higher code has no typed
                ' accessor and would need bridator own column and pair of members.
                Return Me.GetFieldlong(Me(dt760_168.Tot_S1_Cod57Column), dt760_168.Tot_S1_Cod57Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " Relations "
#End Region
    End Class
#End Region


End Class
