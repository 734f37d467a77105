' Exposes the columns of one row of the 760_086 table as typed properties, added to the ds760_086
' dataset through partial classes. Each getter reads the cell through the row's default indexer,
' using a column object from dt760_086. It hands that cell and the column's name to GetFieldDec or
' GetFieldShort on the base row. Each setter hands the same cell, the new value and the name to
' SetField. Decimal columns also get a read-only overload that forwards a Boolean to GetFieldDec,
' while Short columns have only the plain property, and nothing is stored here beyond what the row
' already holds.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_086
    Inherits DataSetBase
    Partial Public Class _760_086Row
        Inherits DataRowBase

#Region "Colonne"

        ''' <summary>
        ''' Each access looks up the column object on dt760_086 twice: once to index the row and
        ''' once for its ColumnName. Both arguments must name the same column, so editing one of the
        ''' pair without the other would make the helper read one cell while reporting another.
        ''' </summary>
        Public Property D_RT() As Decimal
            Get
                ' Turning the stored cell into a Decimal, including whatever happens when the cell
                ' holds no value, is left wholly to GetFieldDec; this getter adds no default or
                ' rounding of its own.
                Return GetFieldDec(Me(Me.dt760_086.D_RTColumn), Me.dt760_086.D_RTColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' The current cell goes in before the new value. If SetField declares that first
                ' parameter ByRef, Visual Basic copies the result back through the row indexer
                ' once the call returns, which is how a property passed as an argument gets
                ' updated.
                SetField(Me(Me.dt760_086.D_RTColumn), value, Me.dt760_086.D_RTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloads D_RT by parameter list. Writing D_RT reaches the read/write property, while
        ''' D_RT(True) or D_RT(False) reaches this read-only form, which cannot be assigned. The
        ''' flag is forwarded unchanged and is interpreted only inside GetFieldDec.
        ''' </summary>
        Public ReadOnly Property D_RT(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_RTColumn), Me.dt760_086.D_RTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the D_RT pattern against D_RLColumn, and every Decimal column below repeats this
        ''' pairing of a read/write property with a Boolean-taking read-only overload.
        ''' </summary>
        Public Property D_RL() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_RLColumn), Me.dt760_086.D_RLColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_086.D_RLColumn), value, Me.dt760_086.D_RLColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' D_RL() and D_RL(False) read the same cell through the same helper and differ only in the
        ''' extra argument, so any difference between their results comes from GetFieldDec.
        ''' </summary>
        Public ReadOnly Property D_RL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_RLColumn), Me.dt760_086.D_RLColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A Double or Integer assigned here is widened or converted to Decimal by the caller
        ''' before SetField runs, so the setter only ever receives a Decimal.
        ''' </summary>
        Public Property D_DI() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_DIColumn), Me.dt760_086.D_DIColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_086.D_DIColumn), value, Me.dt760_086.D_DIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_DI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_DIColumn), Me.dt760_086.D_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Adding another Decimal column means copying a block like this one and its overload, and
        ''' changing the column reference in all four places it appears.
        ''' </summary>
        Public Property D_VO() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_VOColumn), Me.dt760_086.D_VOColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_086.D_VOColumn), value, Me.dt760_086.D_VOColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_VO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_VOColumn), Me.dt760_086.D_VOColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' D_Totale is read from its own column and is not computed from the other Decimal columns
        ''' in this class. Keeping it consistent with them is up to whoever assigns it.
        ''' </summary>
        Public Property D_Totale() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_TotaleColumn), Me.dt760_086.D_TotaleColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_086.D_TotaleColumn), value, Me.dt760_086.D_TotaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other overloads, this one has no setter, so a write must go through the
        ''' parameterless D_Totale.
        ''' </summary>
        Public ReadOnly Property D_Totale(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_TotaleColumn), Me.dt760_086.D_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_IS() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_ISColumn), Me.dt760_086.D_ISColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_086.D_ISColumn), value, Me.dt760_086.D_ISColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_IS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_ISColumn), Me.dt760_086.D_ISColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter refer to D_IRColumn independently. A mismatch between them would
        ''' write one column and read another without any compile-time error.
        ''' </summary>
        Public Property D_IR() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_IRColumn), Me.dt760_086.D_IRColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_086.D_IRColumn), value, Me.dt760_086.D_IRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_IR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_IRColumn), Me.dt760_086.D_IRColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_RN() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_RNColumn), Me.dt760_086.D_RNColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_086.D_RNColumn), value, Me.dt760_086.D_RNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_RN(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_RNColumn), Me.dt760_086.D_RNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' D_Studi is the last Decimal column. The properties after it switch to Short and to
        ''' GetFieldShort.
        ''' </summary>
        Public Property D_Studi() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_StudiColumn), Me.dt760_086.D_StudiColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_086.D_StudiColumn), value, Me.dt760_086.D_StudiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_Studi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_086.D_StudiColumn), Me.dt760_086.D_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns have no Boolean overload, so D_NumModIC(True) does not compile. A value
        ''' assigned from a wider integer type must fit between -32768 and 32767. For example,
        ''' assigning an Integer of 40000 fails in the conversion before this setter runs: it raises
        ''' OverflowException under Option Strict Off and is a compile error under Option Strict On.
        ''' </summary>
        Public Property D_NumModIC() As Short
            Get
                ' Conversion of the stored cell to Short is left to GetFieldShort, mirroring how
                ' the Decimal columns rely on GetFieldDec.
                Return GetFieldShort(Me(Me.dt760_086.D_NumModICColumn), Me.dt760_086.D_NumModICColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The same SetField name receives a Short here and a Decimal in the Decimal
                ' setters. The call is resolved at compile time from the argument's declared type.
                SetField(Me(Me.dt760_086.D_NumModICColumn), value, Me.dt760_086.D_NumModICColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRF() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModRFColumn), Me.dt760_086.D_NumModRFColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModRFColumn), value, Me.dt760_086.D_NumModRFColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModTR() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModTRColumn), Me.dt760_086.D_NumModTRColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModTRColumn), value, Me.dt760_086.D_NumModTRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each NumMod property is an independent column of its own, and none of them reads or
        ''' updates another.
        ''' </summary>
        Public Property D_NumModOP() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModOPColumn), Me.dt760_086.D_NumModOPColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModOPColumn), value, Me.dt760_086.D_NumModOPColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRJ() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModRJColumn), Me.dt760_086.D_NumModRJColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModRJColumn), value, Me.dt760_086.D_NumModRJColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModTN() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModTNColumn), Me.dt760_086.D_NumModTNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModTNColumn), value, Me.dt760_086.D_NumModTNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same shape as D_NumModIC against D_NumModGNColumn; only the column reference
        ''' distinguishes these blocks.
        ''' </summary>
        Public Property D_NumModGN() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModGNColumn), Me.dt760_086.D_NumModGNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModGNColumn), value, Me.dt760_086.D_NumModGNColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModGC() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModGCColumn), Me.dt760_086.D_NumModGCColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModGCColumn), value, Me.dt760_086.D_NumModGCColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModPN() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModPNColumn), Me.dt760_086.D_NumModPNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModPNColumn), value, Me.dt760_086.D_NumModPNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning 0 stores 0 through SetField like any other Short, and this class does not
        ''' treat it as a missing value.
        ''' </summary>
        Public Property D_NumModCE() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModCEColumn), Me.dt760_086.D_NumModCEColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModCEColumn), value, Me.dt760_086.D_NumModCEColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRI() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModRIColumn), Me.dt760_086.D_NumModRIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModRIColumn), value, Me.dt760_086.D_NumModRIColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRM() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModRMColumn), Me.dt760_086.D_NumModRMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModRMColumn), value, Me.dt760_086.D_NumModRMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Renaming a column in the table only keeps these properties working if the matching
        ''' column member on dt760_086 is renamed too, since the name passed to the helpers is read
        ''' from that member.
        ''' </summary>
        Public Property D_NumModRQ() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModRQColumn), Me.dt760_086.D_NumModRQColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModRQColumn), value, Me.dt760_086.D_NumModRQColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRU() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModRUColumn), Me.dt760_086.D_NumModRUColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModRUColumn), value, Me.dt760_086.D_NumModRUColumn.ColumnName)
            End Set
        End Property

        Public Property D_NumModRV() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModRVColumn), Me.dt760_086.D_NumModRVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModRVColumn), value, Me.dt760_086.D_NumModRVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' D_NumModRK is the final accessor in this region. A new column added to the table has no
        ''' typed property until a block like this one is written for it.
        ''' </summary>
        Public Property D_NumModRK() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_086.D_NumModRKColumn), Me.dt760_086.D_NumModRKColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_086.D_NumModRKColumn), value, Me.dt760_086.D_NumModRKColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
