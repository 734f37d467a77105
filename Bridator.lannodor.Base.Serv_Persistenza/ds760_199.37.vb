' Adds strongly typed accessors to the nested row class of ds760_199, one for each column of
' dt760_199. The columns fall into an S179 set, followed by two parallel S180 and S181 sets with
' identical field lists. Every getter passes the row's raw cell and that column's name to a base
' GetField helper chosen by type. Every setter hands the new value to SetField with the same pair,
' so all reads and writes go through DataRowBase. The accessors hold no state of their own, and
' the row's cells are the only shared data, so no call order is required.
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase

Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region " Strutture derivate "


    Partial Public Class _760_199Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The cell is read through the row's default indexer, keyed by the column object. The name
        ''' passed beside it comes from that same object, so value and name cannot refer to
        ''' different columns, and a change to ColumnName is picked up here without edits.
        ''' </summary>
        Public Property S179CodFisIntermed() As String
            Get
                Return GetFieldString(Me(dt760_199.S179CodFisIntermedColumn), dt760_199.S179CodFisIntermedColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter neither checks nor trims the string. Whatever rules apply to the
                ' stored text live in SetField, not in this property.
                SetField(Me(dt760_199.S179CodFisIntermedColumn), Value, dt760_199.S179CodFisIntermedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S179DataCert is kept as a String, and this accessor does no date parsing or format
        ''' check. Callers needing a date value must convert the text themselves and handle text
        ''' that does not convert.
        ''' </summary>
        Public Property S179DataCert() As String
            Get
                Return GetFieldString(Me(dt760_199.S179DataCertColumn), dt760_199.S179DataCertColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S179DataCertColumn), Value, dt760_199.S179DataCertColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter has no flag and writes the Long as given, so a negative value reaches
        ''' SetField without any sign handling in this class.
        ''' </summary>
        Public Property S179ImportoDetr() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S179ImportoDetrColumn), dt760_199.S179ImportoDetrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S179ImportoDetrColumn), Value, dt760_199.S179ImportoDetrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload shares bridator name with S179ImportoDetr and differs only by the
        ''' Boolean argument. The plain getter always passes False, so S179ImportoDetr() and
        ''' S179ImportoDetr(False) read the value the same way. Only callers passing True get the
        ''' other behaviour. Every Long field below follows this pattern.
        ''' </summary>
        Public ReadOnly Property S179ImportoDetr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S179ImportoDetrColumn), dt760_199.S179ImportoDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S179IniPer and S179FinPer are separate text columns. Nothing here compares them or
        ''' orders one against the other.
        ''' </summary>
        Public Property S179IniPer() As String
            Get
                Return GetFieldString(Me(dt760_199.S179IniPerColumn), dt760_199.S179IniPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S179IniPerColumn), Value, dt760_199.S179IniPerColumn.ColumnName)
            End Set
        End Property

        Public Property S179FinPer() As String
            Get
                Return GetFieldString(Me(dt760_199.S179FinPerColumn), dt760_199.S179FinPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S179FinPerColumn), Value, dt760_199.S179FinPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The S180 group starts here, and the S181 group further down repeats it field for field
        ''' against its own columns. A change to one group's accessors must be mirrored in the other
        ''' to keep the two matching.
        ''' </summary>
        Public Property S180CodZFU() As String
            Get
                Return GetFieldString(Me(dt760_199.S180CodZFUColumn), dt760_199.S180CodZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S180CodZFUColumn), Value, dt760_199.S180CodZFUColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Short columns use GetFieldShort, which takes no sign flag, unlike GetFieldlong. That is
        ''' why these fields have no bolNegative overload.
        ''' </summary>
        Public Property S180PerImp() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S180PerImpColumn), dt760_199.S180PerImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Under Option Strict On, a caller holding an Integer must narrow it before
                ' assigning. For example, CShort(40000) throws OverflowException because Short
                ' stops at 32767, while CShort(120) passes 120 on to SetField.
                SetField(Me(dt760_199.S180PerImpColumn), Value, dt760_199.S180PerImpColumn.ColumnName)
            End Set
        End Property


        Public Property S180Dip() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S180DipColumn), dt760_199.S180DipColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S180DipColumn), Value, dt760_199.S180DipColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Visual Basic picks between the two S180ReddZFU properties by argument count. Plain
        ''' S180ReddZFU selects this writable one, and S180ReddZFU(True) selects the read-only one
        ''' below.
        ''' </summary>
        Public Property S180ReddZFU() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S180ReddZFUColumn), dt760_199.S180ReddZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S180ReddZFUColumn), Value, dt760_199.S180ReddZFUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, writing S180ReddZFU(True) = x does not compile, so
        ''' every write goes through the parameterless property.
        ''' </summary>
        Public ReadOnly Property S180ReddZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S180ReddZFUColumn), dt760_199.S180ReddZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S180ReddFruito() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S180ReddFruitoColumn), dt760_199.S180ReddFruitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S180ReddFruitoColumn), Value, dt760_199.S180ReddFruitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S180ReddFruito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S180ReddFruitoColumn), dt760_199.S180ReddFruitoColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This column is independent of S179CodFisIntermed and S181CodFis. Setting one leaves the
        ''' others untouched.
        ''' </summary>
        Public Property S180CodFis() As String
            Get
                Return GetFieldString(Me(dt760_199.S180CodFisColumn), dt760_199.S180CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S180CodFisColumn), Value, dt760_199.S180CodFisColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' S180AmmAgev and S180AmmUtAcc are written by separate SetField calls. If a caller sets
        ''' both and the second call throws, the first write has already happened, because nothing
        ''' here groups the two.
        ''' </summary>
        Public Property S180AmmAgev() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S180AmmAgevColumn), dt760_199.S180AmmAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S180AmmAgevColumn), Value, dt760_199.S180AmmAgevColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S180AmmAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S180AmmAgevColumn), dt760_199.S180AmmAgevColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S180AmmUtAcc() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S180AmmUtAccColumn), dt760_199.S180AmmUtAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S180AmmUtAccColumn), Value, dt760_199.S180AmmUtAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S180AmmUtAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S180AmmUtAccColumn), dt760_199.S180AmmUtAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The difference is a stored column of bridator own and is not computed from S180AmmAgev and
        ''' S180AmmUtAcc here. It changes only when a caller sets it, so updating either
        ''' depreciation field leaves it as it was.
        ''' </summary>
        Public Property S180Differenza() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S180DifferenzaColumn), dt760_199.S180DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S180DifferenzaColumn), Value, dt760_199.S180DifferenzaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes bolNegative straight to GetFieldlong, so S180Differenza(False) reads exactly what
        ''' the parameterless getter reads.
        ''' </summary>
        Public ReadOnly Property S180Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S180DifferenzaColumn), dt760_199.S180DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' When copying an S180 property to make an S181 one, change both the column reference and
        ''' the ColumnName source. Otherwise the property would read one column while reporting
        ''' another's name.
        ''' </summary>
        Public Property S181CodZFU() As String
            Get
                Return GetFieldString(Me(dt760_199.S181CodZFUColumn), dt760_199.S181CodZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S181CodZFUColumn), Value, dt760_199.S181CodZFUColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same Short handling as S180PerImp: there is no sign flag, and a caller must keep values
        ''' within -32768 to 32767 before assigning.
        ''' </summary>
        Public Property S181PerImp() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S181PerImpColumn), dt760_199.S181PerImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S181PerImpColumn), Value, dt760_199.S181PerImpColumn.ColumnName)
            End Set
        End Property


        Public Property S181Dip() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S181DipColumn), dt760_199.S181DipColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S181DipColumn), Value, dt760_199.S181DipColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Reads with False just like S180ReddZFU. The two groups share the same helpers, so a
        ''' change in GetFieldlong affects both sets alike.
        ''' </summary>
        Public Property S181ReddZFU() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S181ReddZFUColumn), dt760_199.S181ReddZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S181ReddZFUColumn), Value, dt760_199.S181ReddZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S181ReddZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S181ReddZFUColumn), dt760_199.S181ReddZFUColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S181ReddFruito() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S181ReddFruitoColumn), dt760_199.S181ReddFruitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S181ReddFruitoColumn), Value, dt760_199.S181ReddFruitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S181ReddFruito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S181ReddFruitoColumn), dt760_199.S181ReddFruitoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S181CodFis() As String
            Get
                Return GetFieldString(Me(dt760_199.S181CodFisColumn), dt760_199.S181CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S181CodFisColumn), Value, dt760_199.S181CodFisColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' As in the S180 group, S181AmmAgev and S181AmmUtAcc are stored in their own columns and
        ''' are written independently of each other.
        ''' </summary>
        Public Property S181AmmAgev() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S181AmmAgevColumn), dt760_199.S181AmmAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S181AmmAgevColumn), Value, dt760_199.S181AmmAgevColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S181AmmAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S181AmmAgevColumn), dt760_199.S181AmmAgevColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S181AmmUtAcc() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S181AmmUtAccColumn), dt760_199.S181AmmUtAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S181AmmUtAccColumn), Value, dt760_199.S181AmmUtAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S181AmmUtAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S181AmmUtAccColumn), dt760_199.S181AmmUtAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' S181Differenza is also a stored value. After changing S181AmmAgev or S181AmmUtAcc, a
        ''' caller that relies on the difference must set it as well.
        ''' </summary>
        Public Property S181Differenza() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S181DifferenzaColumn), dt760_199.S181DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S181DifferenzaColumn), Value, dt760_199.S181DifferenzaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last of the flagged overloads. Like the rest, it has no setter, so the
        ''' Boolean only affects how the value is read.
        ''' </summary>
        Public ReadOnly Property S181Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S181DifferenzaColumn), dt760_199.S181DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

#End Region

End Class
