Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase
    Partial Public Class _760_199Row
        Inherits DataRowBase

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S68CR_RisFinC2"/> column.
        '''</summary>
        Public Property S68CR_RisFinC2() As Int64
            Get
                ' The parameterless getter always passes False as the sign flag, so it returns the
                ' same result as S68CR_RisFinC2(False).
                Return GetFieldlong(Me(dt760_199.S68CR_RisFinC2Column), dt760_199.S68CR_RisFinC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The current cell value, read through the DataRow indexer, is handed to SetField
                ' together with the new value and the column name. The helper decides how the cell
                ' is updated.
                SetField(Me(dt760_199.S68CR_RisFinC2Column), Value, dt760_199.S68CR_RisFinC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that lets the caller choose the sign flag. Visual Basic picks the
        ''' overload by argument count, so S68CR_RisFinC2 means the plain property and
        ''' S68CR_RisFinC2(True) means this one. Writes must go through the plain property.
        ''' </summary>
        Public ReadOnly Property S68CR_RisFinC2(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is forwarded unchanged. That is the only difference from the
                ' plain getter.
                Return GetFieldlong(Me(dt760_199.S68CR_RisFinC2Column), dt760_199.S68CR_RisFinC2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S69CR_ValoreC1"/> column.
        '''</summary>
        Public Property S69CR_ValoreC1() As Int64
            Get
                Return GetFieldlong(Me(dt760_199.S69CR_ValoreC1Column), dt760_199.S69CR_ValoreC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_199.S69CR_ValoreC1Column), Value, dt760_199.S69CR_ValoreC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every Int64 field in this row has a read-only companion like this one, and no string
        ''' field has one. A new numeric column should add both properties to keep callers
        ''' consistent.
        ''' </summary>
        Public ReadOnly Property S69CR_ValoreC1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_199.S69CR_ValoreC1Column), dt760_199.S69CR_ValoreC1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S69CR_ValoreC2"/> column.
        '''</summary>
        Public Property S69CR_ValoreC2() As Int64
            Get
                Return GetFieldlong(Me(dt760_199.S69CR_ValoreC2Column), dt760_199.S69CR_ValoreC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_199.S69CR_ValoreC2Column), Value, dt760_199.S69CR_ValoreC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S69CR_ValoreC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_199.S69CR_ValoreC2Column), dt760_199.S69CR_ValoreC2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S70c1"/> column.
        '''</summary>
        Public Property S70c1() As String
            Get
                ' String fields take no sign flag, unlike the Int64 fields. The raw cell is passed
                ' to the helper, and it is DBNull.Value when the column holds no value, so
                ' GetFieldString decides what a missing value becomes.
                Return GetFieldString(Me(dt760_199.S70c1Column), dt760_199.S70c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The string is passed to SetField as given. Nothing in this accessor trims it,
                ' checks bridator length or turns Nothing into DBNull.
                SetField(Me(dt760_199.S70c1Column), Value, dt760_199.S70c1Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S70c2"/> column.
        '''</summary>
        Public Property S70c2() As String
            Get
                Return GetFieldString(Me(dt760_199.S70c2Column), dt760_199.S70c2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S70c2Column), Value, dt760_199.S70c2Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S70c3"/> column.
        '''</summary>
        Public Property S70c3() As String
            Get
                Return GetFieldString(Me(dt760_199.S70c3Column), dt760_199.S70c3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S70c3Column), Value, dt760_199.S70c3Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S70c4"/> column.
        '''</summary>
        Public Property S70c4() As String
            Get
                Return GetFieldString(Me(dt760_199.S70c4Column), dt760_199.S70c4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S70c4Column), Value, dt760_199.S70c4Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S70c5"/> column.
        '''</summary>
        Public Property S70c5() As String
            Get
                Return GetFieldString(Me(dt760_199.S70c5Column), dt760_199.S70c5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S70c5Column), Value, dt760_199.S70c5Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S70c6"/> column.
        '''</summary>
        Public Property S70c6() As Int64
            Get
                ' S70c6 is the only Int64 field of the S70 group, while S70c1 to S70c5 are
                ' strings. The S71 and S72 groups follow the same layout, with c6 numeric and
                ' having a flag overload.
                Return GetFieldlong(Me(dt760_199.S70c6Column), dt760_199.S70c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_199.S70c6Column), Value, dt760_199.S70c6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same overload pattern as S68CR_RisFinC2. The flag goes to GetFieldlong unchanged, and
        ''' there is no setter.
        ''' </summary>
        Public ReadOnly Property S70c6(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_199.S70c6Column), dt760_199.S70c6Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S71c1"/> column.
        '''</summary>
        Public Property S71c1() As String
            Get
                Return GetFieldString(Me(dt760_199.S71c1Column), dt760_199.S71c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S71c1Column), Value, dt760_199.S71c1Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S71c2"/> column.
        '''</summary>
        Public Property S71c2() As String
            Get
                Return GetFieldString(Me(dt760_199.S71c2Column), dt760_199.S71c2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S71c2Column), Value, dt760_199.S71c2Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S71c3"/> column.
        '''</summary>
        Public Property S71c3() As String
            Get
                Return GetFieldString(Me(dt760_199.S71c3Column), dt760_199.S71c3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S71c3Column), Value, dt760_199.S71c3Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S71c4"/> column.
        '''</summary>
        Public Property S71c4() As String
            Get
                Return GetFieldString(Me(dt760_199.S71c4Column), dt760_199.S71c4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S71c4Column), Value, dt760_199.S71c4Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S71c5"/> column.
        '''</summary>
        Public Property S71c5() As String
            Get
                Return GetFieldString(Me(dt760_199.S71c5Column), dt760_199.S71c5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S71c5Column), Value, dt760_199.S71c5Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S71c6"/> column.
        '''</summary>
        Public Property S71c6() As Int64
            Get
                Return GetFieldlong(Me(dt760_199.S71c6Column), dt760_199.S71c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_199.S71c6Column), Value, dt760_199.S71c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S71c6(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_199.S71c6Column), dt760_199.S71c6Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S72c1"/> column.
        '''</summary>
        Public Property S72c1() As String
            Get
                Return GetFieldString(Me(dt760_199.S72c1Column), dt760_199.S72c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S72c1Column), Value, dt760_199.S72c1Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S72c2"/> column.
        '''</summary>
        Public Property S72c2() As String
            Get
                Return GetFieldString(Me(dt760_199.S72c2Column), dt760_199.S72c2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S72c2Column), Value, dt760_199.S72c2Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S72c3"/> column.
        '''</summary>
        Public Property S72c3() As String
            Get
                Return GetFieldString(Me(dt760_199.S72c3Column), dt760_199.S72c3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S72c3Column), Value, dt760_199.S72c3Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S72c4"/> column.
        '''</summary>
        Public Property S72c4() As String
            Get
                Return GetFieldString(Me(dt760_199.S72c4Column), dt760_199.S72c4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S72c4Column), Value, dt760_199.S72c4Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S72c5"/> column.
        '''</summary>
        Public Property S72c5() As String
            Get
                Return GetFieldString(Me(dt760_199.S72c5Column), dt760_199.S72c5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S72c5Column), Value, dt760_199.S72c5Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S72c6"/> column.
        '''</summary>
        Public Property S72c6() As Int64
            Get
                Return GetFieldlong(Me(dt760_199.S72c6Column), dt760_199.S72c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_199.S72c6Column), Value, dt760_199.S72c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S72c6(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_199.S72c6Column), dt760_199.S72c6Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S73"/> column.
        '''</summary>
        Public Property S73() As String
            Get
                ' S73 is a single string column, with no c1 to c6 split as in S70 to S72.
                Return GetFieldString(Me(dt760_199.S73Column), dt760_199.S73Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S73Column), Value, dt760_199.S73Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S74CodEst1"/> column.
        '''</summary>
        Public Property S74CodEst1() As String
            Get
                ' The three S74CodEst fields are independent columns. Each is read and written on
                ' bridator own, and nothing here checks one against another.
                Return GetFieldString(Me(dt760_199.S74CodEst1Column), dt760_199.S74CodEst1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S74CodEst1Column), Value, dt760_199.S74CodEst1Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S74CodEst2"/> column.
        '''</summary>
        Public Property S74CodEst2() As String
            Get
                Return GetFieldString(Me(dt760_199.S74CodEst2Column), dt760_199.S74CodEst2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S74CodEst2Column), Value, dt760_199.S74CodEst2Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S74CodEst3"/> column.
        '''</summary>
        Public Property S74CodEst3() As String
            Get
                Return GetFieldString(Me(dt760_199.S74CodEst3Column), dt760_199.S74CodEst3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S74CodEst3Column), Value, dt760_199.S74CodEst3Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S75Trasp"/> column.
        '''</summary>
        Public Property S75Trasp() As String
            Get
                ' S75Trasp and S75CodFis are separate string columns. Setting one never touches
                ' the other.
                Return GetFieldString(Me(dt760_199.S75TraspColumn), dt760_199.S75TraspColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S75TraspColumn), Value, dt760_199.S75TraspColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly typed value of the <see cref="_760_199DataTable.S75CodFis"/> column.
        '''</summary>
        Public Property S75CodFis() As String
            Get
                Return GetFieldString(Me(dt760_199.S75CodFisColumn), dt760_199.S75CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S75CodFisColumn), Value, dt760_199.S75CodFisColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
