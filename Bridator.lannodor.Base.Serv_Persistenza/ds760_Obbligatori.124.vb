' Exposes the columns of one row type of the ds760_Obbligatori dataset as typed properties, one
' per column, in four groups prefixed Q_Q49, MS, W2 and W. Every getter reads the cell through the
' row indexer, using a column object taken from dt760_155. It then passes that raw value and the
' column's name to a base-class helper: GetFieldDec for decimals, GetFieldString for strings.
' Setters pass the current cell value, the new value and the same name to SetField, so no property
' writes the row directly. Most decimal columns come in pairs: a read/write form that fixes
' bolNegative to False, and a read-only overload that lets the caller choose the flag.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    
    Partial Public Class _760_155Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' For this column the class offers only the flag-taking, read-only accessor, so code using
        ''' this row cannot assign it through a property here; the flag goes unchanged to
        ''' GetFieldDec, which decides what it alters.
        ''' </summary>
        Public ReadOnly Property Q_Q49_IAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Me(column) yields the current version of the cell; on a row in the Deleted state
                ' the DataRow indexer throws before GetFieldDec is ever called.
                Return GetFieldDec(Me(Me.dt760_155.Q_Q49_IAccDaVersRidColumn), Me.dt760_155.Q_Q49_IAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Plain form of the pair: because it always passes False, it and the overload below return
        ''' the same thing whenever the caller also passes False, and can differ only when the flag
        ''' is True.
        ''' </summary>
        Public Property Q_Q49_IIAccDaVersRid() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.Q_Q49_IIAccDaVersRidColumn), Me.dt760_155.Q_Q49_IIAccDaVersRidColumn.ColumnName, False)
            End Get
            Set
                ' value is the implicit Decimal parameter of the Set block; with Option Strict
                ' Off, a caller may assign a Double or a late-bound Object and the narrowing
                ' conversion is done at run time, where it can throw if the value does not fit.
                SetField(Me(Me.dt760_155.Q_Q49_IIAccDaVersRidColumn), value, Me.dt760_155.Q_Q49_IIAccDaVersRidColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same name as the property above, told apart only by the Boolean parameter; being
        ''' ReadOnly, it cannot be the target of an assignment, so writes to this column always go
        ''' through the parameterless form.
        ''' </summary>
        Public ReadOnly Property Q_Q49_IIAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.Q_Q49_IIAccDaVersRidColumn), Me.dt760_155.Q_Q49_IIAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' String columns have no bolNegative variant; they use GetFieldString for reading but the
        ''' same SetField as the decimal columns for writing.
        ''' </summary>
        Public Property MS_IAccDaVers_Vers() As String
            Get
                ' Cell and name both come from one Column property of dt760_155, so the name
                ' handed to the helper is read at call time and always matches the column actually
                ' indexed.
                Return GetFieldString(Me(Me.dt760_155.MS_IAccDaVers_VersColumn), Me.dt760_155.MS_IAccDaVers_VersColumn.ColumnName)
            End Get
            Set
                ' SetField receives the current cell value rather than the column object, so the
                ' column name passed last is the only column identity the helper gets.
                SetField(Me(Me.dt760_155.MS_IAccDaVers_VersColumn), value, Me.dt760_155.MS_IAccDaVers_VersColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by its own column, distinct from MS_Ridetermina below; the _I suffix does not
        ''' select a version or index of that other column.
        ''' </summary>
        Public Property MS_Ridetermina_I() As String
            Get
                Return GetFieldString(Me(Me.dt760_155.MS_Ridetermina_IColumn), Me.dt760_155.MS_Ridetermina_IColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_155.MS_Ridetermina_IColumn), value, Me.dt760_155.MS_Ridetermina_IColumn.ColumnName)
            End Set
        End Property
        
        Public Property MS_Ridetermina() As String
            Get
                Return GetFieldString(Me(Me.dt760_155.MS_RideterminaColumn), Me.dt760_155.MS_RideterminaColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_155.MS_RideterminaColumn), value, Me.dt760_155.MS_RideterminaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The MS decimal accessors follow one pattern: the parameterless property reads with False
        ''' and writes through SetField, and the overload that follows reads the same column with
        ''' the caller's flag.
        ''' </summary>
        Public Property MS_AccRid() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.MS_AccRidColumn), Me.dt760_155.MS_AccRidColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_155.MS_AccRidColumn), value, Me.dt760_155.MS_AccRidColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the same column as MS_AccRid above; for example MS_AccRid(False) and MS_AccRid
        ''' give identical results because both calls pass False to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property MS_AccRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.MS_AccRidColumn), Me.dt760_155.MS_AccRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MS_IAccDovRid() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.MS_IAccDovRidColumn), Me.dt760_155.MS_IAccDovRidColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_155.MS_IAccDovRidColumn), value, Me.dt760_155.MS_IAccDovRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MS_IAccDovRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.MS_IAccDovRidColumn), Me.dt760_155.MS_IAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MS_IIAccDovRid() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.MS_IIAccDovRidColumn), Me.dt760_155.MS_IIAccDovRidColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_155.MS_IIAccDovRidColumn), value, Me.dt760_155.MS_IIAccDovRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MS_IIAccDovRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.MS_IIAccDovRidColumn), Me.dt760_155.MS_IIAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same shape as the Q_Q49 accessors for this column name, but bound to the MS column, so
        ''' values in the two groups are stored and read independently.
        ''' </summary>
        Public Property MS_IAccDaVersRid() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.MS_IAccDaVersRidColumn), Me.dt760_155.MS_IAccDaVersRidColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_155.MS_IAccDaVersRidColumn), value, Me.dt760_155.MS_IAccDaVersRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MS_IAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.MS_IAccDaVersRidColumn), Me.dt760_155.MS_IAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MS_IIAccDaVersRid() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.MS_IIAccDaVersRidColumn), Me.dt760_155.MS_IIAccDaVersRidColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_155.MS_IIAccDaVersRidColumn), value, Me.dt760_155.MS_IIAccDaVersRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MS_IIAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.MS_IIAccDaVersRidColumn), Me.dt760_155.MS_IIAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The W2 group repeats the MS set of three string and five decimal columns, each pointing
        ''' at its own W2 column object.
        ''' </summary>
        Public Property W2_IAccDaVers_Vers() As String
            Get
                Return GetFieldString(Me(Me.dt760_155.W2_IAccDaVers_VersColumn), Me.dt760_155.W2_IAccDaVers_VersColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_155.W2_IAccDaVers_VersColumn), value, Me.dt760_155.W2_IAccDaVers_VersColumn.ColumnName)
            End Set
        End Property
        
        Public Property W2_Ridetermina_I() As String
            Get
                Return GetFieldString(Me(Me.dt760_155.W2_Ridetermina_IColumn), Me.dt760_155.W2_Ridetermina_IColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_155.W2_Ridetermina_IColumn), value, Me.dt760_155.W2_Ridetermina_IColumn.ColumnName)
            End Set
        End Property
        
        Public Property W2_Ridetermina() As String
            Get
                Return GetFieldString(Me(Me.dt760_155.W2_RideterminaColumn), Me.dt760_155.W2_RideterminaColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_155.W2_RideterminaColumn), value, Me.dt760_155.W2_RideterminaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Setter and getter share the W2_AccRidColumn reference; pointing one at a different
        ''' column while leaving the other would make a written value unreadable through this
        ''' property.
        ''' </summary>
        Public Property W2_AccRid() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.W2_AccRidColumn), Me.dt760_155.W2_AccRidColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_155.W2_AccRidColumn), value, Me.dt760_155.W2_AccRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W2_AccRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.W2_AccRidColumn), Me.dt760_155.W2_AccRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W2_IAccDovRid() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.W2_IAccDovRidColumn), Me.dt760_155.W2_IAccDovRidColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_155.W2_IAccDovRidColumn), value, Me.dt760_155.W2_IAccDovRidColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only counterpart of W2_IAccDovRid; callers that need to write must use the
        ''' parameterless property, since this overload has no Set block.
        ''' </summary>
        Public ReadOnly Property W2_IAccDovRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.W2_IAccDovRidColumn), Me.dt760_155.W2_IAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W2_IIAccDovRid() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.W2_IIAccDovRidColumn), Me.dt760_155.W2_IIAccDovRidColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_155.W2_IIAccDovRidColumn), value, Me.dt760_155.W2_IIAccDovRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W2_IIAccDovRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.W2_IIAccDovRidColumn), Me.dt760_155.W2_IIAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' W2_IAccDaVersRid and W2_IIAccDaVersRid follow the same pair pattern as the MS
        ''' equivalents, differing only in the column object taken from dt760_155.
        ''' </summary>
        Public Property W2_IAccDaVersRid() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.W2_IAccDaVersRidColumn), Me.dt760_155.W2_IAccDaVersRidColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_155.W2_IAccDaVersRidColumn), value, Me.dt760_155.W2_IAccDaVersRidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W2_IAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.W2_IAccDaVersRidColumn), Me.dt760_155.W2_IAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W2_IIAccDaVersRid() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.W2_IIAccDaVersRidColumn), Me.dt760_155.W2_IIAccDaVersRidColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_155.W2_IIAccDaVersRidColumn), value, Me.dt760_155.W2_IIAccDaVersRidColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing True here sends bolNegative = True to GetFieldDec for the W2_IIAccDaVersRid
        ''' cell; the stored value is not changed by the read.
        ''' </summary>
        Public ReadOnly Property W2_IIAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_155.W2_IIAccDaVersRidColumn), Me.dt760_155.W2_IIAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The W group, as laid out here, contains string accessors only; they are read with
        ''' GetFieldString and written with SetField, like the string columns in the other groups.
        ''' </summary>
        Public Property W_IAccDaVers_Vers() As String
            Get
                Return GetFieldString(Me(Me.dt760_155.W_IAccDaVers_VersColumn), Me.dt760_155.W_IAccDaVers_VersColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_155.W_IAccDaVers_VersColumn), value, Me.dt760_155.W_IAccDaVers_VersColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' W_Ridetermina_I and W_Ridetermina below are two columns; assigning one leaves the
        ''' other's cell as it was.
        ''' </summary>
        Public Property W_Ridetermina_I() As String
            Get
                Return GetFieldString(Me(Me.dt760_155.W_Ridetermina_IColumn), Me.dt760_155.W_Ridetermina_IColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_155.W_Ridetermina_IColumn), value, Me.dt760_155.W_Ridetermina_IColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last accessor of the row. Any new column added to the table needs bridator own
        ''' property here, because nothing in this class reaches columns by name.
        ''' </summary>
        Public Property W_Ridetermina() As String
            Get
                ' Reading a DBNull cell hands DBNull itself to GetFieldString, so what this
                ' property returns for an empty cell is decided entirely by that helper.
                Return GetFieldString(Me(Me.dt760_155.W_RideterminaColumn), Me.dt760_155.W_RideterminaColumn.ColumnName)
            End Get
            Set
                ' As with every setter in the row, assigning here goes through SetField, so any
                ' checks or conversions that helper applies hold for this column too.
                SetField(Me(Me.dt760_155.W_RideterminaColumn), value, Me.dt760_155.W_RideterminaColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
