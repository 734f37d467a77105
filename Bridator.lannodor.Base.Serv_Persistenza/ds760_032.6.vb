Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' Reads the Q6AS_Deb column with bridator sign optionally reversed. This property is read-only,
        ''' so nothing declared here writes that column.
        ''' </summary>
        Public ReadOnly Property Q6AS_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' The same column object gives both the cell value and the name passed with it.
                ' Copying this line for a new amount means changing both references, or the value
                ' and the name will point at different columns.
                Return GetFieldLong(Me(dt760_032.Q6AS_DebColumn), dt760_032.Q6AS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Every amount follows one pattern: a parameterless read/write property plus a read-only
        ''' overload that takes bolNegative. Both map to the same column, so a value stored here is
        ''' exactly what the overload reads back, with or without the sign reversed.
        ''' </summary>
        Public Property Q6AS_Rimb() As Long
            Set(ByVal Value As Long)
                ' The first argument is the cell value read through the row's column indexer, not
                ' the column itself. If SetField takes that parameter ByRef, Visual Basic copies
                ' the assigned result back into the cell when the call returns. Replacing it with
                ' a local variable would stop that write-back.
                SetField(Me(dt760_032.Q6AS_RimbColumn), Value, dt760_032.Q6AS_RimbColumn.ColumnName)
            End Set
            Get
                ' The plain getter calls the two-argument GetFieldLong. Whatever that overload
                ' returns for an empty or DBNull cell is what callers get here. The bolNegative
                ' form below calls the three-argument overload instead.
                Return GetFieldLong(Me(dt760_032.Q6AS_RimbColumn), dt760_032.Q6AS_RimbColumn.ColumnName)
            End Get
        End Property
        ''' <summary>
        ''' Visual Basic picks this overload only when an argument is given: Q6AS_Rimb reads the
        ''' stored value, while Q6AS_Rimb(True) reads it with the sign reversed. There is no negated
        ''' setter, so writes always go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property Q6AS_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' Q6AS_Rimb(False) and Q6AS_Rimb run through different GetFieldLong overloads.
                ' Code that switches between them relies on those two base methods agreeing when
                ' no reversal is asked for.
                Return GetFieldLong(Me(dt760_032.Q6AS_RimbColumn), dt760_032.Q6AS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Stored and returned as Long, so amounts in this section are whole numbers.
        ''' </summary>
        Public Property Q6AS_Comp() As Long
            Set(ByVal Value As Long)
                ' The setter accepts only Long, so a caller holding a fractional amount has to
                ' convert it before assigning. The row keeps no fractional part for Q6AS_Comp.
                SetField(Me(dt760_032.Q6AS_CompColumn), Value, dt760_032.Q6AS_CompColumn.ColumnName)
            End Set
            Get
                ' The getter and the setter name the same CompColumn. Renaming the column in the
                ' table means editing both, plus the overload below.
                Return GetFieldLong(Me(dt760_032.Q6AS_CompColumn), dt760_032.Q6AS_CompColumn.ColumnName)
            End Get
        End Property
        ''' <summary>
        ''' Being ReadOnly, Q6AS_Comp(True) = x does not compile. Any assignment to this column has
        ''' to use the parameterless property above.
        ''' </summary>
        Public ReadOnly Property Q6AS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The bolNegative value is passed straight through with no check here. Choosing
                ' True or False is entirely the caller's decision, and the reversal itself happens
                ' inside GetFieldLong.
                Return GetFieldLong(Me(dt760_032.Q6AS_CompColumn), dt760_032.Q6AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each amount column is named three times: in the setter, the getter and the negated
        ''' getter. Retargeting Q6AS_Ecc to another column needs all three changed together.
        ''' </summary>
        Public Property Q6AS_Ecc() As Long
            Set(ByVal Value As Long)
                ' The value and the column name come from the same EccColumn object. This keeps
                ' them aligned as long as both references are edited as a pair.
                SetField(Me(dt760_032.Q6AS_EccColumn), Value, dt760_032.Q6AS_EccColumn.ColumnName)
            End Set
            Get
                Return GetFieldLong(Me(dt760_032.Q6AS_EccColumn), dt760_032.Q6AS_EccColumn.ColumnName)
            End Get
        End Property
        Public ReadOnly Property Q6AS_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' A stored 0 reads back as 0 whichever way bolNegative is set, so a zero amount
                ' cannot tell the two reads apart.
                Return GetFieldLong(Me(dt760_032.Q6AS_EccColumn), dt760_032.Q6AS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike Q6AS_Deb, which is only readable through its bolNegative form here, Q6AS_CredTra
        ''' has a parameterless read/write property as well as the negated read.
        ''' </summary>
        Public Property Q6AS_CredTra() As Long
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6AS_CredTraColumn), Value, dt760_032.Q6AS_CredTraColumn.ColumnName)
            End Set
            Get
                Return GetFieldLong(Me(dt760_032.Q6AS_CredTraColumn), dt760_032.Q6AS_CredTraColumn.ColumnName)
            End Get
        End Property
        Public ReadOnly Property Q6AS_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last Q6AS member declared in this part of the class. The Q6BS
                ' sub-groups that follow reuse the same suffix order: Deb, Rimb, Comp, Ecc,
                ' CredTra.
                Return GetFieldLong(Me(dt760_032.Q6AS_CredTraColumn), dt760_032.Q6AS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q6BS_Att_S sub-group with the same Deb, Rimb, Comp, Ecc and CredTra suffixes as Q6AS.
        ''' Each one has bridator own column, so setting a Q6AS amount leaves these unchanged, and the
        ''' reverse also holds.
        ''' </summary>
        Public Property Q6BS_Att_S_Deb() As Long
            Set(ByVal Value As Long)
                ' Q6BS_Att_S_Deb has a setter, unlike the Q6AS Deb member declared here. Writing a
                ' debit amount is possible for this sub-group through its parameterless property.
                SetField(Me(dt760_032.Q6BS_Att_S_DebColumn), Value, dt760_032.Q6BS_Att_S_DebColumn.ColumnName)
            End Set
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Att_S_DebColumn), dt760_032.Q6BS_Att_S_DebColumn.ColumnName)
            End Get
        End Property
        ''' <summary>
        ''' The negated read takes its value from the same Att_S debit cell the setter above writes.
        ''' A value stored through the setter is what this overload starts from.
        ''' </summary>
        Public ReadOnly Property Q6BS_Att_S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Att_S_DebColumn), dt760_032.Q6BS_Att_S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q6BS_Att_S_Rimb() As Long
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Att_S_RimbColumn), Value, dt760_032.Q6BS_Att_S_RimbColumn.ColumnName)
            End Set
            Get
                ' Reads and writes reach the table only through the row indexer and the base
                ' helpers. No value is cached in the row object, so a change made directly on the
                ' DataRow shows up on the next read.
                Return GetFieldLong(Me(dt760_032.Q6BS_Att_S_RimbColumn), dt760_032.Q6BS_Att_S_RimbColumn.ColumnName)
            End Get
        End Property
        Public ReadOnly Property Q6BS_Att_S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Att_S_RimbColumn), dt760_032.Q6BS_Att_S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q6BS_Att_S_Comp() As Long
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Att_S_CompColumn), Value, dt760_032.Q6BS_Att_S_CompColumn.ColumnName)
            End Set
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Att_S_CompColumn), dt760_032.Q6BS_Att_S_CompColumn.ColumnName)
            End Get
        End Property
        ''' <summary>
        ''' Overloading by parameter list lets both Q6BS_Att_S_Comp forms share one name. Visual
        ''' Basic picks this one only when a Boolean argument is supplied.
        ''' </summary>
        Public ReadOnly Property Q6BS_Att_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Att_S_CompColumn), dt760_032.Q6BS_Att_S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q6BS_Att_S_Ecc() As Long
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Att_S_EccColumn), Value, dt760_032.Q6BS_Att_S_EccColumn.ColumnName)
            End Set
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Att_S_EccColumn), dt760_032.Q6BS_Att_S_EccColumn.ColumnName)
            End Get
        End Property
        Public ReadOnly Property Q6BS_Att_S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Att_S_EccColumn), dt760_032.Q6BS_Att_S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q6BS_Att_S_CredTra() As Long
            Set(ByVal Value As Long)
                ' CredTra for Att_S writes to its own column. Assigning here changes neither
                ' Q6AS_CredTra nor Q6BS_Cre_S_CredTra.
                SetField(Me(dt760_032.Q6BS_Att_S_CredTraColumn), Value, dt760_032.Q6BS_Att_S_CredTraColumn.ColumnName)
            End Set
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Att_S_CredTraColumn), dt760_032.Q6BS_Att_S_CredTraColumn.ColumnName)
            End Get
        End Property
        Public ReadOnly Property Q6BS_Att_S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Att_S_CredTraColumn), dt760_032.Q6BS_Att_S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q6BS_Cre_S sub-group follows the same pattern in separate columns. Code that copies
        ''' amounts between sub-groups has to do it column by column.
        ''' </summary>
        Public Property Q6BS_Cre_S_Deb() As Long
            Set(ByVal Value As Long)
                ' The Cre_S block repeats the Att_S block with only the column references changed.
                ' A copy-paste slip would show up as a Cre_S property reading or writing an Att_S
                ' column.
                SetField(Me(dt760_032.Q6BS_Cre_S_DebColumn), Value, dt760_032.Q6BS_Cre_S_DebColumn.ColumnName)
            End Set
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Cre_S_DebColumn), dt760_032.Q6BS_Cre_S_DebColumn.ColumnName)
            End Get
        End Property
        Public ReadOnly Property Q6BS_Cre_S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Cre_S_DebColumn), dt760_032.Q6BS_Cre_S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q6BS_Cre_S_Rimb() As Long
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Cre_S_RimbColumn), Value, dt760_032.Q6BS_Cre_S_RimbColumn.ColumnName)
            End Set
            Get
                ' Amounts copied from one sub-group into this one must be assigned property by
                ' property. Nothing here maps one sub-group onto another.
                Return GetFieldLong(Me(dt760_032.Q6BS_Cre_S_RimbColumn), dt760_032.Q6BS_Cre_S_RimbColumn.ColumnName)
            End Get
        End Property
        Public ReadOnly Property Q6BS_Cre_S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Cre_S_RimbColumn), dt760_032.Q6BS_Cre_S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q6BS_Cre_S_Comp() As Long
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Cre_S_CompColumn), Value, dt760_032.Q6BS_Cre_S_CompColumn.ColumnName)
            End Set
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Cre_S_CompColumn), dt760_032.Q6BS_Cre_S_CompColumn.ColumnName)
            End Get
        End Property
        Public ReadOnly Property Q6BS_Cre_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The sign choice is not stored anywhere. Each call decides afresh from its own
                ' bolNegative argument, so two reads of the same cell can return opposite signs.
                Return GetFieldLong(Me(dt760_032.Q6BS_Cre_S_CompColumn), dt760_032.Q6BS_Cre_S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q6BS_Cre_S_Ecc() As Long
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Cre_S_EccColumn), Value, dt760_032.Q6BS_Cre_S_EccColumn.ColumnName)
            End Set
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Cre_S_EccColumn), dt760_032.Q6BS_Cre_S_EccColumn.ColumnName)
            End Get
        End Property
        Public ReadOnly Property Q6BS_Cre_S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Cre_S_EccColumn), dt760_032.Q6BS_Cre_S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q6BS_Cre_S is the last sub-group here with a CredTra pair. Code looping over all five
        ''' suffixes must treat Alt_S differently.
        ''' </summary>
        Public Property Q6BS_Cre_S_CredTra() As Long
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q6BS_Cre_S_CredTraColumn), Value, dt760_032.Q6BS_Cre_S_CredTraColumn.ColumnName)
            End Set
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Cre_S_CredTraColumn), dt760_032.Q6BS_Cre_S_CredTraColumn.ColumnName)
            End Get
        End Property
        Public ReadOnly Property Q6BS_Cre_S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the final negated read of the Cre_S sub-group. It behaves like every
                ' other bolNegative overload in the class.
                Return GetFieldLong(Me(dt760_032.Q6BS_Cre_S_CredTraColumn), dt760_032.Q6BS_Cre_S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q6BS_Alt_S sub-group, declared here with Deb, Rimb and Comp only.
        ''' </summary>
        Public Property Q6BS_Alt_S_Deb() As Long
            Set(ByVal Value As Long)
                ' Alt_S starts the shorter sub-group. Referring to Q6BS_Alt_S_Ecc or
                ' Q6BS_Alt_S_CredTra does not compile against the members declared here.
                SetField(Me(dt760_032.Q6BS_Alt_S_DebColumn), Value, dt760_032.Q6BS_Alt_S_DebColumn.ColumnName)
            End Set
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Alt_S_DebColumn), dt760_032.Q6BS_Alt_S_DebColumn.ColumnName)
            End Get
        End Property
        Public ReadOnly Property Q6BS_Alt_S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Alt_S_DebColumn), dt760_032.Q6BS_Alt_S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q6BS_Alt_S_Rimb() As Long
            Set(ByVal Value As Long)
                ' The setter writes through the Alt_S refund column object. The column name passed
                ' alongside must come from that same object, or the name and the value would
                ' disagree.
                SetField(Me(dt760_032.Q6BS_Alt_S_RimbColumn), Value, dt760_032.Q6BS_Alt_S_RimbColumn.ColumnName)
            End Set
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Alt_S_RimbColumn), dt760_032.Q6BS_Alt_S_RimbColumn.ColumnName)
            End Get
        End Property
        Public ReadOnly Property Q6BS_Alt_S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Alt_S_RimbColumn), dt760_032.Q6BS_Alt_S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q6BS_Alt_S_Comp() As Long
            Set(ByVal Value As Long)
                ' Comp for Alt_S is the last writable amount declared in this part of the class.
                ' It follows the same SetField call shape as every other setter here.
                SetField(Me(dt760_032.Q6BS_Alt_S_CompColumn), Value, dt760_032.Q6BS_Alt_S_CompColumn.ColumnName)
            End Set
            Get
                Return GetFieldLong(Me(dt760_032.Q6BS_Alt_S_CompColumn), dt760_032.Q6BS_Alt_S_CompColumn.ColumnName)
            End Get
        End Property
        Public ReadOnly Property Q6BS_Alt_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The closing read-only overload ends the row's amount accessors here. A new
                ' amount column should follow the same pairing: a read/write property plus a
                ' bolNegative read.
                Return GetFieldLong(Me(dt760_032.Q6BS_Alt_S_CompColumn), dt760_032.Q6BS_Alt_S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
