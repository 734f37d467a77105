Imports System
Imports System.Data
Imports System.Xml.Serialization

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_178
    Inherits DataSetBase

#Region " Inner Classes "

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_178Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each call names the field twice, once to fetch the cell and once through ColumnName, and
        ''' both must refer to the same column. When copying an accessor for a new field, change
        ''' both together, or one column's value will be handled under another column's name.
        ''' </summary>
        Public Property S174_c5() As Int64
            Get
                ' The parameterless getter always passes False, so S174_c5 and S174_c5(False)
                ' return the same result.
                Return Me.GetFieldlong(Me(Me.dt760_178.S174_c5Column), Me.dt760_178.S174_c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter first reads the cell's present value through the DataRow column
                ' indexer and hands it to SetField with the new value. That read comes before any
                ' write, so on a deleted row it throws DeletedRowInaccessibleException and
                ' SetField never runs.
                Me.SetField(Me(Me.dt760_178.S174_c5Column), value, Me.dt760_178.S174_c5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets a property be overloaded on bridator parameters, and this read-only variant only
        ''' changes the flag given to GetFieldlong. It has no setter, so writes always go through
        ''' the parameterless property.
        ''' </summary>
        Public ReadOnly Property S174_c5(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is the only argument that differs from the parameterless
                ' getter. How True changes the result is decided inside GetFieldlong, not in this
                ' property.
                Return Me.GetFieldlong(Me(Me.dt760_178.S174_c5Column), Me.dt760_178.S174_c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Boolean overload is ReadOnly, so an assignment such as row.S174_c6(True) = 5 does
        ''' not compile. VB picks between the two properties by argument count, so only the bare
        ''' form can be assigned to.
        ''' </summary>
        Public Property S174_c6() As Int64
            Get
                ' Me(column) returns the cell as Object. During an edit begun with BeginEdit, the
                ' DataRow indexer yields the proposed value rather than the committed one, so this
                ' getter sees uncommitted changes.
                Return Me.GetFieldlong(Me(Me.dt760_178.S174_c6Column), Me.dt760_178.S174_c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' An Int32 or smaller integer assigned here widens to Int64 with no range check.
                ' For example, assigning 7 reaches SetField as the Int64 value 7.
                Me.SetField(Me(Me.dt760_178.S174_c6Column), value, Me.dt760_178.S174_c6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Neither property caches the cell. A caller that uses both forms in one expression pays
        ''' two indexer reads and two GetFieldlong calls.
        ''' </summary>
        Public ReadOnly Property S174_c6(ByVal bolNegative As Boolean) As Int64
            Get
                ' ColumnName is read from the column object on each call rather than held in a
                ' field, so renaming the DataColumn changes the name passed here at once.
                Return Me.GetFieldlong(Me(Me.dt760_178.S174_c6Column), Me.dt760_178.S174_c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each property shares its name with its column member, so a search for S175_c1Column
        ''' finds every accessor of this field. Keep that match when renaming either side.
        ''' </summary>
        Public Property S175_c1() As Int64
            Get
                ' If the column does not belong to the row's table, the DataRow indexer throws
                ' ArgumentException before GetFieldlong is reached.
                Return Me.GetFieldlong(Me(Me.dt760_178.S175_c1Column), Me.dt760_178.S175_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' A value written here is the one that the flagged S175_c1 overload later reads,
                ' because both properties address the same cell.
                Me.SetField(Me(Me.dt760_178.S175_c1Column), value, Me.dt760_178.S175_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S175_c1(ByVal bolNegative As Boolean) As Int64
            Get
                ' The overload must use the same column reference as its read/write partner.
                ' Pointing it at another column would return that field's value under this
                ' property's name.
                Return Me.GetFieldlong(Me(Me.dt760_178.S175_c1Column), Me.dt760_178.S175_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S175_c2() As Int64
            Get
                ' A database null comes back from the indexer as DBNull.Value, not as Nothing.
                ' Turning it into an Int64 is left to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_178.S175_c2Column), Me.dt760_178.S175_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Int64 spans -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807, so any
                ' Int64 the caller holds reaches SetField without conversion.
                Me.SetField(Me(Me.dt760_178.S175_c2Column), value, Me.dt760_178.S175_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S175_c2(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passing a variable instead of a literal lets one call site change GetFieldlong's
                ' behaviour at run time, as in S175_c2(flag) with the flag computed by the caller.
                Return Me.GetFieldlong(Me(Me.dt760_178.S175_c2Column), Me.dt760_178.S175_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S175_c3() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S175_c3Column), Me.dt760_178.S175_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_178.S175_c3Column), value, Me.dt760_178.S175_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S175_c3(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flagged overloads return GetFieldlong's result directly, with no further
                ' adjustment in this class.
                Return Me.GetFieldlong(Me(Me.dt760_178.S175_c3Column), Me.dt760_178.S175_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns are read with GetFieldString, which takes no Boolean flag, so codes like
        ''' this one have no negative-handling overload.
        ''' </summary>
        Public Property S180CodZFU() As String
            Get
                ' What this getter returns for a DBNull cell is decided by GetFieldString, not
                ' here.
                Return Me.GetFieldString(Me(Me.dt760_178.S180CodZFUColumn), Me.dt760_178.S180CodZFUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter applies no check of its own, so Nothing and an empty string both
                ' reach SetField as given.
                Me.SetField(Me(Me.dt760_178.S180CodZFUColumn), value, Me.dt760_178.S180CodZFUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 columns are read with GetFieldShort, which also takes no flag, so they have no
        ''' Boolean overload. A value assigned here must fit in Int16 (-32768 to 32767); converting
        ''' a wider number that falls outside that range raises an OverflowException before SetField
        ''' runs.
        ''' </summary>
        Public Property S180PerImp() As Int16
            Get
                ' The result stays Int16, so adding two such values in Int16 arithmetic can
                ' overflow even when each one fits. For example, 20000 + 20000 exceeds 32767 and
                ' raises OverflowException.
                Return Me.GetFieldShort(Me(Me.dt760_178.S180PerImpColumn), Me.dt760_178.S180PerImpColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(Me.dt760_178.S180PerImpColumn), value, Me.dt760_178.S180PerImpColumn.ColumnName)
            End Set
        End Property

        Public Property S180Dip() As Int16
            Get
                ' Under Option Strict On, assigning this result to an Integer widens silently.
                ' Assigning an Integer to S180Dip, by contrast, needs an explicit CShort.
                Return Me.GetFieldShort(Me(Me.dt760_178.S180DipColumn), Me.dt760_178.S180DipColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(Me.dt760_178.S180DipColumn), value, Me.dt760_178.S180DipColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every Int64 amount column has the same pair of accessors: a read/write property with the
        ''' flag fixed at False, and a read-only property that takes the flag.
        ''' </summary>
        Public Property S180ReddZFU() As Int64
            Get
                ' With False fixed here, the read/write form never takes GetFieldlong's True path.
                ' Callers who need that path must use S180ReddZFU(True).
                Return Me.GetFieldlong(Me(Me.dt760_178.S180ReddZFUColumn), Me.dt760_178.S180ReddZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_178.S180ReddZFUColumn), value, Me.dt760_178.S180ReddZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S180ReddZFU(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S180ReddZFUColumn), Me.dt760_178.S180ReddZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S180ReddFruito() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S180ReddFruitoColumn), Me.dt760_178.S180ReddFruitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_178.S180ReddFruitoColumn), value, Me.dt760_178.S180ReddFruitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S180ReddFruito(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S180ReddFruitoColumn), Me.dt760_178.S180ReddFruitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S180CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S180CodFisColumn), Me.dt760_178.S180CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Any MaxLength set on the DataColumn is enforced by ADO.NET when the cell itself
                ' is assigned, not by this property.
                Me.SetField(Me(Me.dt760_178.S180CodFisColumn), value, Me.dt760_178.S180CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property S180AmmAgev() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S180AmmAgevColumn), Me.dt760_178.S180AmmAgevColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_178.S180AmmAgevColumn), value, Me.dt760_178.S180AmmAgevColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S180AmmAgev(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S180AmmAgevColumn), Me.dt760_178.S180AmmAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S180AmmUtAcc() As Int64
            Get
                ' Reading a property leaves every other cell untouched, so reading S180AmmAgev and
                ' S180AmmUtAcc in either order gives the same pair of values.
                Return Me.GetFieldlong(Me(Me.dt760_178.S180AmmUtAccColumn), Me.dt760_178.S180AmmUtAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_178.S180AmmUtAccColumn), value, Me.dt760_178.S180AmmUtAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S180AmmUtAcc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S180AmmUtAccColumn), Me.dt760_178.S180AmmUtAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S180Differenza() As Int64
            Get
                ' No property in this row derives or updates S180Differenza from other columns. It
                ' holds whatever was last set through its setter or loaded into the cell.
                Return Me.GetFieldlong(Me(Me.dt760_178.S180DifferenzaColumn), Me.dt760_178.S180DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_178.S180DifferenzaColumn), value, Me.dt760_178.S180DifferenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S180Differenza(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S180DifferenzaColumn), Me.dt760_178.S180DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S181 accessors repeat the S180 ones field for field, in the same order, as far as
        ''' AmmUtAcc. When the corresponding columns change, keep both groups in step.
        ''' </summary>
        Public Property S181CodZFU() As String
            Get
                ' S181CodZFU reads a different column from S180CodZFU, so a value set in one group
                ' is not visible through the other.
                Return Me.GetFieldString(Me(Me.dt760_178.S181CodZFUColumn), Me.dt760_178.S181CodZFUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_178.S181CodZFUColumn), value, Me.dt760_178.S181CodZFUColumn.ColumnName)
            End Set
        End Property

        Public Property S181PerImp() As Int16
            Get
                ' Both PerImp accessors are Int16, so copying S180PerImp into S181PerImp needs no
                ' conversion.
                Return Me.GetFieldShort(Me(Me.dt760_178.S181PerImpColumn), Me.dt760_178.S181PerImpColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(Me.dt760_178.S181PerImpColumn), value, Me.dt760_178.S181PerImpColumn.ColumnName)
            End Set
        End Property

        Public Property S181Dip() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S181DipColumn), Me.dt760_178.S181DipColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(Me.dt760_178.S181DipColumn), value, Me.dt760_178.S181DipColumn.ColumnName)
            End Set
        End Property

        Public Property S181ReddZFU() As Int64
            Get
                ' As in the S180 group, the flag-free getter and S181ReddZFU(True) read the same
                ' cell and differ only in the flag given to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_178.S181ReddZFUColumn), Me.dt760_178.S181ReddZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_178.S181ReddZFUColumn), value, Me.dt760_178.S181ReddZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S181ReddZFU(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S181ReddZFUColumn), Me.dt760_178.S181ReddZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S181ReddFruito() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S181ReddFruitoColumn), Me.dt760_178.S181ReddFruitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_178.S181ReddFruitoColumn), value, Me.dt760_178.S181ReddFruitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S181ReddFruito(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S181ReddFruitoColumn), Me.dt760_178.S181ReddFruitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S181CodFis() As String
            Get
                ' Each string accessor names its own column twice per call. A copy that keeps
                ' S180CodFisColumn in either place would read or write the S180 cell instead.
                Return Me.GetFieldString(Me(Me.dt760_178.S181CodFisColumn), Me.dt760_178.S181CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_178.S181CodFisColumn), value, Me.dt760_178.S181CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property S181AmmAgev() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S181AmmAgevColumn), Me.dt760_178.S181AmmAgevColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_178.S181AmmAgevColumn), value, Me.dt760_178.S181AmmAgevColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S181AmmAgev(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S181AmmAgevColumn), Me.dt760_178.S181AmmAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S181AmmUtAcc is the last S181 accessor, and the S181 group has no counterpart to
        ''' S180Differenza. Code that walks both groups side by side must treat that field as
        ''' existing only in S180.
        ''' </summary>
        Public Property S181AmmUtAcc() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S181AmmUtAccColumn), Me.dt760_178.S181AmmUtAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_178.S181AmmUtAccColumn), value, Me.dt760_178.S181AmmUtAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S181AmmUtAcc(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the row's final flagged read. Like the others, it forwards the caller's
                ' flag to GetFieldlong unchanged.
                Return Me.GetFieldlong(Me(Me.dt760_178.S181AmmUtAccColumn), Me.dt760_178.S181AmmUtAccColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

#End Region

End Class
