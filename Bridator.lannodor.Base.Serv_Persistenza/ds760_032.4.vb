Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount has two forms: this read-write property, and a read-only overload that
        ''' takes bolNegative. The plain getter is exactly that overload called with False, so
        ''' changing the default here changes every caller that omits the flag.
        ''' </summary>
        Public Property K_Rimb() As Long
            Get
                ' The column object and bridator ColumnName must come from the same column. Code
                ' that pairs one column's value with another column's name still compiles.
                Return GetFieldlong(Me(dt760_032.K_RimbColumn), dt760_032.K_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter must name the same column as both getters; otherwise a value
                ' written here is not the value read back.
                SetField(Me(dt760_032.K_RimbColumn), value, dt760_032.K_RimbColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag exists only on the read side. No overload accepts it when writing, so reads
        ''' with and without it share one stored value.
        ''' </summary>
        Public ReadOnly Property K_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative goes straight through to GetFieldlong, and this property adds no
                ' sign rule of bridator own.
                Return GetFieldlong(Me(dt760_032.K_RimbColumn), dt760_032.K_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The same pair of properties repeats for every amount below. A new amount needs both
        ''' the read-write property and the flagged read-only one, with all six column
        ''' references pointing at the same column.
        ''' </summary>
        Public Property K_Comp() As Long
            Get
                ' The parameterless getter passes GetFieldlong three things: the raw Object that
                ' the DataRow indexer Me(column) returns, the column's name as a String, and
                ' False. The Long it returns comes straight from GetFieldlong, and nothing is
                ' cached in the row object. A read made after any other code has changed the
                ' column therefore sees the new value.
                Return GetFieldlong(Me(dt760_032.K_CompColumn), dt760_032.K_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField gets the column's current value, the new Long and the column's name,
                ' but not the column object. In Visual Basic, when a ByRef parameter is given an
                ' indexer expression such as Me(column), the value is copied back into that
                ' indexer after the call. If SetField's first parameter is ByRef, that copy-back
                ' is how the new value reaches the row through this line.
                SetField(Me(dt760_032.K_CompColumn), value, dt760_032.K_CompColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The caller's argument list picks the overload. row.K_Comp and row.K_Comp() use the
        ''' read-write property, and row.K_Comp(True) uses this one. Because this one is ReadOnly,
        ''' row.K_Comp = 5 compiles and writes, but row.K_Comp(True) = 5 does not compile.
        ''' </summary>
        Public ReadOnly Property K_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' Both getters for an amount read the same column. The only difference between
                ' them is the third argument, so any difference between row.K_Comp and
                ' row.K_Comp(True) comes from GetFieldlong alone.
                Return GetFieldlong(Me(dt760_032.K_CompColumn), dt760_032.K_CompColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property K_Ecc() As Long
            Get
                ' Ecc appears in K_, Q_, Q2S_ and Q3S_, but not in Q3BS_. Code that walks every
                ' group for Ecc has to stop at four.
                Return GetFieldlong(Me(dt760_032.K_EccColumn), dt760_032.K_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value goes to SetField unchanged. This property accepts any Long, negative
                ' or zero included, and checks no range.
                SetField(Me(dt760_032.K_EccColumn), value, dt760_032.K_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.K_EccColumn), dt760_032.K_EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' CredTra appears only in K_, Q2S_ and Q3S_. A loop that reads amounts by suffix has to
        ''' skip Q_ and Q3BS_ for this one.
        ''' </summary>
        Public Property K_CredTra() As Long
            Get
                Return GetFieldlong(Me(dt760_032.K_CredTraColumn), dt760_032.K_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.K_CredTraColumn), value, dt760_032.K_CredTraColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with every flagged overload here, this one has no matching setter. Code that reads
        ''' with True and writes the result back through the plain setter stores whatever
        ''' GetFieldlong returned for True, not necessarily the original stored value.
        ''' </summary>
        Public ReadOnly Property K_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.K_CredTraColumn), dt760_032.K_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The groups do not share one set of suffixes. Q_ has Deb, Rimb and Ecc only, while K_
        ''' has no Deb. Code that builds property names from a prefix and a suffix must not
        ''' assume every combination exists.
        ''' </summary>
        Public Property Q_Deb() As Long
            Get
                ' Deb is the only suffix that K_ lacks. It appears in the other four groups: Q_,
                ' Q2S_, Q3S_ and Q3BS_.
                Return GetFieldlong(Me(dt760_032.Q_DebColumn), dt760_032.Q_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The Q_ and Q2S_ column members differ only in their prefix. A setter that names
                ' a column from the wrong group still compiles and writes that other group's
                ' column.
                SetField(Me(dt760_032.Q_DebColumn), value, dt760_032.Q_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q_DebColumn), dt760_032.Q_DebColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Rimb is the only suffix present in all five groups (K_, Q_, Q2S_, Q3S_ and Q3BS_). It is
        ''' the one amount that code can read from every group without first checking that the
        ''' property exists.
        ''' </summary>
        Public Property Q_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q_RimbColumn), dt760_032.Q_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q_RimbColumn), value, dt760_032.Q_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q_RimbColumn), dt760_032.Q_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Q_ stops at three amounts: Deb, Rimb and Ecc. It has no Comp and no CredTra, although
        ''' both exist under K_.
        ''' </summary>
        Public Property Q_Ecc() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q_EccColumn), dt760_032.Q_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q_EccColumn), value, dt760_032.Q_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q_EccColumn), dt760_032.Q_EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Q2S_ and Q3S_ are the only groups that carry all five amounts: Deb, Rimb, Comp, Ecc
        ''' and CredTra.
        ''' </summary>
        Public Property Q2S_Deb() As Long
            Get
                ' Counting every group: K_ has 4 amounts, Q_ has 3, Q2S_ has 5, Q3S_ has 5 and
                ' Q3BS_ has 2, for 19 amounts in all. That gives 38 properties, 57 calls (38
                ' GetFieldlong, 19 SetField) and 114 column references, all of which must stay
                ' consistent within their own amount.
                Return GetFieldlong(Me(dt760_032.Q2S_DebColumn), dt760_032.Q2S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q2S_DebColumn), value, dt760_032.Q2S_DebColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is only passed on here, never stored. Two reads of the same column with
        ''' different flags make two separate GetFieldlong calls on the same stored Object.
        ''' </summary>
        Public ReadOnly Property Q2S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q2S_DebColumn), dt760_032.Q2S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q2S_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q2S_RimbColumn), dt760_032.Q2S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q2S_RimbColumn), value, dt760_032.Q2S_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q2S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q2S_RimbColumn), dt760_032.Q2S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Comp appears in K_, Q2S_ and Q3S_ only, so Q_ and Q3BS_ have no Comp property of either
        ''' kind.
        ''' </summary>
        Public Property Q2S_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q2S_CompColumn), dt760_032.Q2S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q2S_CompColumn), value, dt760_032.Q2S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q2S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q2S_CompColumn), dt760_032.Q2S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q2S_Ecc() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q2S_EccColumn), dt760_032.Q2S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q2S_EccColumn), value, dt760_032.Q2S_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q2S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q2S_EccColumn), dt760_032.Q2S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Q2S_CredTra and Q3S_CredTra are the only CredTra amounts outside K_.
        ''' </summary>
        Public Property Q2S_CredTra() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q2S_CredTraColumn), dt760_032.Q2S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q2S_CredTraColumn), value, dt760_032.Q2S_CredTraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q2S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q2S_CredTraColumn), dt760_032.Q2S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Q3S_ has exactly the same five suffixes as Q2S_. A copy of one block into the other must
        ''' change the prefix on all six column references, or the property silently reads or writes
        ''' the other group's column.
        ''' </summary>
        Public Property Q3S_Deb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3S_DebColumn), dt760_032.Q3S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Only this setter and the two Q3S_Deb getters refer to Q3S_DebColumn. Renaming
                ' the column member means changing all three places together.
                SetField(Me(dt760_032.Q3S_DebColumn), value, dt760_032.Q3S_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q3S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3S_DebColumn), dt760_032.Q3S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q3S_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3S_RimbColumn), dt760_032.Q3S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q3S_RimbColumn), value, dt760_032.Q3S_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q3S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3S_RimbColumn), dt760_032.Q3S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q3S_Comp() As Long
            Get
                ' Q3S_Comp reads Q3S_CompColumn and not Q2S_CompColumn. The two groups stay
                ' separate only because every reference carries the right prefix.
                Return GetFieldlong(Me(dt760_032.Q3S_CompColumn), dt760_032.Q3S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q3S_CompColumn), value, dt760_032.Q3S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q3S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3S_CompColumn), dt760_032.Q3S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q3S_Ecc() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3S_EccColumn), dt760_032.Q3S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q3S_EccColumn), value, dt760_032.Q3S_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q3S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3S_EccColumn), dt760_032.Q3S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q3S_CredTra() As Long
            Get
                ' The last amount of Q3S_. Its pair follows the same pattern as Q2S_CredTra, with
                ' no extra handling.
                Return GetFieldlong(Me(dt760_032.Q3S_CredTraColumn), dt760_032.Q3S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q3S_CredTraColumn), value, dt760_032.Q3S_CredTraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q3S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3S_CredTraColumn), dt760_032.Q3S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Q3BS_ has only Deb and Rimb.
        ''' </summary>
        Public Property Q3BS_Deb() As Long
            Get
                ' Q3BS_ is the smallest group and holds two of the 19 amounts. Its Deb and Rimb
                ' follow the same read-write plus flagged read-only pattern as every other amount.
                Return GetFieldlong(Me(dt760_032.Q3BS_DebColumn), dt760_032.Q3BS_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q3BS_DebColumn), value, dt760_032.Q3BS_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q3BS_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3BS_DebColumn), dt760_032.Q3BS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Q3BS_Rimb() As Long
            Get
                ' A Q3BS_Rimb column that holds no usable number gives whatever GetFieldlong
                ' returns for that Object. This getter adds no default or fallback of its own.
                Return GetFieldlong(Me(dt760_032.Q3BS_RimbColumn), dt760_032.Q3BS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q3BS_RimbColumn), value, dt760_032.Q3BS_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q3BS_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last flagged getter in the row class. Any amount added after it
                ' needs its own matching pair rather than a change to this one, because each pair
                ' is tied to exactly one column.
                Return GetFieldlong(Me(dt760_032.Q3BS_RimbColumn), dt760_032.Q3BS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
