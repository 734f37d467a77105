Partial Public Class ds760_027
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each amount follows the same two-member pattern: this read-write property, plus a
        ''' ReadOnly overload of the same name that takes bolNegative. A new column needs both
        ''' members. In each, the cell and the ColumnName must come from the same column object, so
        ''' the value and the name passed to the helper always match.
        ''' </summary>
        Public Property N25_S252 As Long
            Get
                ' The plain getter always passes False for the negative option. A caller that
                ' needs the value read with negatives allowed must use the overload, e.g.
                ' N25_S252(True).
                Return GetFieldlong(Me(Me.dt760_027.N25_S252Column), Me.dt760_027.N25_S252Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go through SetField, which takes no negative option. There is one setter
                ' per amount, whichever option the value is later read with.
                SetField(Me(Me.dt760_027.N25_S252Column), Value, Me.dt760_027.N25_S252Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is ReadOnly, so assigning through it, e.g. N25_S252(True) = 5, does not
        ''' compile. It differs from the plain getter only in passing bolNegative instead of False.
        ''' </summary>
        Public ReadOnly Property N25_S252(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell and the column name are read from the column object on every call.
                ' Nothing is held on the row, so a change to the underlying cell shows up on the
                ' next read through either overload.
                Return GetFieldlong(Me(Me.dt760_027.N25_S252Column), Me.dt760_027.N25_S252Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' VB picks between the two N25_S253 members by how many arguments the call has. A bare
        ''' row.N25_S253 binds to this read-write property, while row.N25_S253(True) or
        ''' row.N25_S253(False) binds to the ReadOnly overload, and passing False there makes the
        ''' same helper call as this getter.
        ''' </summary>
        Public Property N25_S253 As Long
            Get
                ' Me.dt760_027 is read before GetFieldlong is entered, so on a row whose dt760_027
                ' reference is Nothing the access throws NullReferenceException here rather than
                ' inside the helper.
                Return GetFieldlong(Me(Me.dt760_027.N25_S253Column), Me.dt760_027.N25_S253Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The first argument is the cell's current value, read through the row's default
                ' indexer before the call. If SetField declares that parameter ByRef, VB copies
                ' the argument back into Me(column) after SetField returns, which is how an
                ' assignment made there would reach the row.
                SetField(Me(Me.dt760_027.N25_S253Column), Value, Me.dt760_027.N25_S253Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because bolNegative is a runtime value rather than a fixed True, a caller can pass its
        ''' own flag straight through, e.g. N25_S253(showNegatives), without branching between the
        ''' two members.
        ''' </summary>
        Public ReadOnly Property N25_S253(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25_S253Column), Me.dt760_027.N25_S253Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N25_S254 repeats the N25_S252 shape with only the column object changed. Each amount
        ''' names its column six times: twice in the getter, twice in the setter and twice in the
        ''' overload. A copied block must have all six replaced.
        ''' </summary>
        Public Property N25_S254 As Long
            Get
                ' The result is a VB Long, a 64-bit integer, so the property type itself sets no
                ' 32-bit limit on the amount. Any narrower range comes from GetFieldlong or the
                ' column's own type.
                Return GetFieldlong(Me(Me.dt760_027.N25_S254Column), Me.dt760_027.N25_S254Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N25_S254Column), Value, Me.dt760_027.N25_S254Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Both overloads of N25_S254 index N25_S254Column only, so the flag changes how that one
        ''' cell is read and never which cell is read.
        ''' </summary>
        Public ReadOnly Property N25_S254(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25_S254Column), Me.dt760_027.N25_S254Column.ColumnName, bolNegative)
            End Get
        End Property
          ''' <summary>
          ''' Each accessor indexes only its own column. For example, setting row.N25_S255 = 40
          ''' leaves N25_S254 and N25_S256 exactly as they were.
          ''' </summary>
          Public Property N25_S255 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25_S255Column), Me.dt760_027.N25_S255Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N25_S255Column), Value, Me.dt760_027.N25_S255Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25_S255(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25_S255Column), Me.dt760_027.N25_S255Column.ColumnName, bolNegative)
            End Get
        End Property
          ''' <summary>
          ''' N25_S256 is the last of the N25_S25x amounts. Its members differ from N25_S255's only
          ''' in the column object they use.
          ''' </summary>
          Public Property N25_S256 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25_S256Column), Me.dt760_027.N25_S256Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N25_S256Column), Value, Me.dt760_027.N25_S256Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25_S256(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25_S256Column), Me.dt760_027.N25_S256Column.ColumnName, bolNegative)
            End Get
        End Property
          ''' <summary>
          ''' The bonus amounts from N25Bonus through N25SocialBonus follow the same accessor shape
          ''' as the N25_S25x amounts. Nothing here adds them together, and each property returns
          ''' only its own cell.
          ''' </summary>
          Public Property N25Bonus As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25BonusColumn), Me.dt760_027.N25BonusColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N25BonusColumn), Value, Me.dt760_027.N25BonusColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25Bonus(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25BonusColumn), Me.dt760_027.N25BonusColumn.ColumnName, bolNegative)
            End Get
        End Property
          ''' <summary>
          ''' N25SchoolBonus reads and writes N25SchoolBonusColumn alone, so writing it does not
          ''' change N25Bonus, even though the two names share a prefix.
          ''' </summary>
          Public Property N25SchoolBonus As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25SchoolBonusColumn), Me.dt760_027.N25SchoolBonusColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N25SchoolBonusColumn), Value, Me.dt760_027.N25SchoolBonusColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25SchoolBonus(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25SchoolBonusColumn), Me.dt760_027.N25SchoolBonusColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N25SportBonus and N25SchoolBonus are independent columns. Setting one to 0 leaves the
        ''' other's stored value untouched.
        ''' </summary>
        Public Property N25SportBonus As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25SportBonusColumn), Me.dt760_027.N25SportBonusColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N25SportBonusColumn), Value, Me.dt760_027.N25SportBonusColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25SportBonus(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25SportBonusColumn), Me.dt760_027.N25SportBonusColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Assigning row.N25BonusBonifica = 300 writes only to N25BonusBonificaColumn. The N25Bonus
        ''' property, whose name is a prefix of this one, reaches a different column object and is
        ''' unaffected.
        ''' </summary>
        Public Property N25BonusBonifica As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25BonusBonificaColumn), Me.dt760_027.N25BonusBonificaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N25BonusBonificaColumn), Value, Me.dt760_027.N25BonusBonificaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25BonusBonifica(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25BonusBonificaColumn), Me.dt760_027.N25BonusBonificaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N25AlloggiSoc goes through the same GetFieldlong and SetField pair as every other
        ''' amount, so it gets no handling of its own in this class.
        ''' </summary>
        Public Property N25AlloggiSoc As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25AlloggiSocColumn), Me.dt760_027.N25AlloggiSocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N25AlloggiSocColumn), Value, Me.dt760_027.N25AlloggiSocColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25AlloggiSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25AlloggiSocColumn), Me.dt760_027.N25AlloggiSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The name N25FondazionBRIDATOR has to match the column property on dt760_027 exactly. A
        ''' typo in any of its six references fails at compile time rather than reading the wrong
        ''' cell.
        ''' </summary>
        Public Property N25FondazionBRIDATOR As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25FondazionBRIDATORColumn), Me.dt760_027.N25FondazionBRIDATORColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N25FondazionBRIDATORColumn), Value, Me.dt760_027.N25FondazionBRIDATORColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25FondazionBRIDATOR(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25FondazionBRIDATORColumn), Me.dt760_027.N25FondazionBRIDATORColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N25SocialBonus closes the run of N25 bonus amounts. The separate N25 property below does
        ''' not read any of them.
        ''' </summary>
        Public Property N25SocialBonus As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25SocialBonusColumn), Me.dt760_027.N25SocialBonusColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N25SocialBonusColumn), Value, Me.dt760_027.N25SocialBonusColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N25SocialBonus(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25SocialBonusColumn), Me.dt760_027.N25SocialBonusColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' N25 is stored in bridator own column and read and written like any other amount. None of the
        ''' N25_* or N25…Bonus accessors above touch this column, so changing them leaves N25 as it
        ''' was.
        ''' </summary>
        Public Property N25 As Long
            Get
                ' As with the other amounts, the name comes from N25Column.ColumnName when the
                ' call runs, not from a string literal. If the table's column is renamed, the name
                ' still pairs with its own cell here.
                Return GetFieldlong(Me(Me.dt760_027.N25Column), Me.dt760_027.N25Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N25Column), Value, Me.dt760_027.N25Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' N25(True) and N25 read the same N25Column cell. They differ only in the flag handed to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N25(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N25Column), Me.dt760_027.N25Column.ColumnName, bolNegative)
            End Get
        End Property

          ''' <summary>
          ''' N26L_SezI and N26L are separate columns. Writing one through these accessors does not
          ''' change the other.
          ''' </summary>
          Public Property N26L_SezI As Long
            Get
                ' N26L_SezI is read with the same False default as every plain getter. The section
                ' suffix in its name does not change which helper or which option is used.
                Return GetFieldlong(Me(Me.dt760_027.N26L_SezIColumn), Me.dt760_027.N26L_SezIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N26L_SezIColumn), Value, Me.dt760_027.N26L_SezIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N26L_SezI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N26L_SezIColumn), Me.dt760_027.N26L_SezIColumn.ColumnName, bolNegative)
            End Get
        End Property
            ''' <summary>
            ''' N26H starts the N26 letter amounts. These members keep the two-member pattern
            ''' described for N25_S252.
            ''' </summary>
            Public Property N26H As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N26HColumn), Me.dt760_027.N26HColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N26HColumn), Value, Me.dt760_027.N26HColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N26H(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N26HColumn), Me.dt760_027.N26HColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N26E, like N26H and N26L, has one setter shared by both ways of reading it. After
        ''' row.N26E = 15, both row.N26E and row.N26E(True) read that same stored cell.
        ''' </summary>
        Public Property N26E As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N26EColumn), Me.dt760_027.N26EColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N26EColumn), Value, Me.dt760_027.N26EColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N26E(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N26EColumn), Me.dt760_027.N26EColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N26L is the column paired in name with N26L_SezI. It has its own column object, so
        ''' reading or writing it never involves N26L_SezIColumn.
        ''' </summary>
        Public Property N26L As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N26LColumn), Me.dt760_027.N26LColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N26LColumn), Value, Me.dt760_027.N26LColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N26L(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N26LColumn), Me.dt760_027.N26LColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N26UNIRE is used as it stands. Its accessors reach N26UNIREColumn through dt760_027 in
        ''' the same way as the amounts above.
        ''' </summary>
        Public Property N26UNIRE As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N26UNIREColumn), Me.dt760_027.N26UNIREColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N26UNIREColumn), Value, Me.dt760_027.N26UNIREColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N26UNIRE(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N26UNIREColumn), Me.dt760_027.N26UNIREColumn.ColumnName, bolNegative)
            End Get
        End Property
          ''' <summary>
          ''' N26DaRF is the last amount on the row. Adding an amount after it needs both members
          ''' and a matching ...Column member on dt760_027, because every accessor reaches its
          ''' column through that table reference.
          ''' </summary>
          Public Property N26DaRF As Long
            Get
                Return GetFieldlong(Me(Me.dt760_027.N26DaRFColumn), Me.dt760_027.N26DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_027.N26DaRFColumn), Value, Me.dt760_027.N26DaRFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N26DaRF(ByVal bolNegative As Boolean) As Long
            Get
                ' The N26DaRF overload ends the class. As in every overload here, it passes
                ' bolNegative through unchanged and offers no setter.
                Return GetFieldlong(Me(Me.dt760_027.N26DaRFColumn), Me.dt760_027.N26DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
