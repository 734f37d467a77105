Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each amount appears as a pair of overloads sharing one name: a read-write property with
        ''' no argument, and a read-only one taking bolNegative. Both read the same column, so a
        ''' change to how one column is read belongs in both.
        ''' </summary>
        Public Overloads Property AltreImpInd() As Long
            Get
                ' The plain getter always passes False as the third argument. It must give the
                ' same result as AltreImpInd(False), so callers can use either form.
                Return Me.GetFieldlong(Me(dt760_072.AltreImpIndColumn), dt760_072.AltreImpIndColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The value and the column name are taken from the same column object. If one is
                ' changed and the other is not, the value and the name handed to SetField would
                ' refer to different columns.
                Me.SetField(Me(dt760_072.AltreImpIndColumn), Value, dt760_072.AltreImpIndColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' There is no setter taking bolNegative. Writes always go through the plain setter,
        ''' whichever form callers use to read the value back.
        ''' </summary>
        Public Overloads ReadOnly Property AltreImpInd(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag reaches GetFieldlong unchanged. This property does nothing with the
                ' sign itself, so whatever True changes is decided inside GetFieldlong, and a
                ' change to that behaviour belongs there rather than in each of these overloads.
                Return Me.GetFieldlong(Me(dt760_072.AltreImpIndColumn), dt760_072.AltreImpIndColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This total is a stored column like any other. Nothing in this row recomputes it from
        ''' AltreImpInd or any other amount, so setting a part leaves the total as it was until it
        ''' is set as well.
        ''' </summary>
        Public Overloads Property ImpIndedTOT() As Long
            Get
                ' The column object is used twice in one call: once through the row's default
                ' indexer to fetch the stored value, and once for its ColumnName. Visual Basic
                ' evaluates arguments left to right, so the stored value is read before
                ' GetFieldlong runs.
                Return Me.GetFieldlong(Me(dt760_072.ImpIndedTOTColumn), dt760_072.ImpIndedTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This write changes only this column. A caller that updates several parts and
                ' then this total makes separate assignments, and between them a reader sees the
                ' new parts beside the old total.
                Me.SetField(Me(dt760_072.ImpIndedTOTColumn), Value, dt760_072.ImpIndedTOTColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Both forms are declared with Overloads under one name, so the compiler picks one by
        ''' whether an argument is given. ImpIndedTOT reaches the read-write form, and
        ''' ImpIndedTOT(x) reaches this read-only one.
        ''' </summary>
        Public Overloads ReadOnly Property ImpIndedTOT(ByVal bolNegative As Boolean) As Long
            Get
                ' ImpIndedTOT(False) makes exactly the same call as the plain getter, so the two
                ' return the same result whatever the row holds.
                Return Me.GetFieldlong(Me(dt760_072.ImpIndedTOTColumn), dt760_072.ImpIndedTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' OneriInded is one of the four parts that the OneriTOT comment names. Keeping them in
        ''' line with that total is left to whoever calls the setters.
        ''' </summary>
        Public Overloads Property OneriInded() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.OneriIndedColumn), dt760_072.OneriIndedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets three arguments: the value now in the column, read through the
                ' indexer before the call, then the new Value, then the column name. The old value
                ' is therefore in hand at the moment of the write.
                Me.SetField(Me(dt760_072.OneriIndedColumn), Value, dt760_072.OneriIndedColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property OneriInded(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.OneriIndedColumn), dt760_072.OneriIndedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' OneriDedRedd follows the same pattern: each of its two getters sends the same column to
        ''' GetFieldlong and differs only in the third argument.
        ''' </summary>
        Public Overloads Property OneriDedRedd() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.OneriDedReddColumn), dt760_072.OneriDedReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.OneriDedReddColumn), Value, dt760_072.OneriDedReddColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property OneriDedRedd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.OneriDedReddColumn), dt760_072.OneriDedReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' OneriAltro is a stored part like the others. Nothing here ties its value to OneriInded
        ''' or OneriDedRedd.
        ''' </summary>
        Public Overloads Property OneriAltro() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.OneriAltroColumn), dt760_072.OneriAltroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.OneriAltroColumn), Value, dt760_072.OneriAltroColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property OneriAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.OneriAltroColumn), dt760_072.OneriAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Oneri_c1 is read and written exactly like the named amounts. Its suffix brings no
        ''' special handling in this row.
        ''' </summary>
        Public Overloads Property Oneri_c1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.Oneri_c1Column), dt760_072.Oneri_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.Oneri_c1Column), Value, dt760_072.Oneri_c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Oneri_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.Oneri_c1Column), dt760_072.Oneri_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This total is also stored rather than derived. Setting OneriInded, OneriDedRedd,
        ''' OneriAltro or Oneri_c1 does not change it here.
        ''' </summary>
        Public Overloads Property OneriTOT() As Long
            Get
                ' The plain OneriTOT getter passes False just as the part getters do. A total read
                ' this way is handled the same as its parts, with no separate sign treatment for
                ' totals.
                Return Me.GetFieldlong(Me(dt760_072.OneriTOTColumn), dt760_072.OneriTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.OneriTOTColumn), Value, dt760_072.OneriTOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property OneriTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.OneriTOTColumn), dt760_072.OneriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The amount is Long, so it holds whole units only; any fraction has to be settled before
        ''' the setter is called.
        ''' </summary>
        Public Overloads Property DiCuiLeasing() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.DiCuiLeasingColumn), dt760_072.DiCuiLeasingColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is Long. With Option Strict Off, a Double or Decimal passed by a caller is
                ' converted implicitly using round-half-to-even, so 2.5 is stored as 2 and 3.5 as
                ' 4. With Option Strict On, such a call does not compile without an explicit
                ' conversion.
                Me.SetField(Me(dt760_072.DiCuiLeasingColumn), Value, dt760_072.DiCuiLeasingColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property DiCuiLeasing(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.DiCuiLeasingColumn), dt760_072.DiCuiLeasingColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeseArt164 has no special handling. It is read and written through the same two helpers
        ''' as every other amount in this row.
        ''' </summary>
        Public Overloads Property SpeseArt164() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.SpeseArt164Column), dt760_072.SpeseArt164Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.SpeseArt164Column), Value, dt760_072.SpeseArt164Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SpeseArt164(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.SpeseArt164Column), dt760_072.SpeseArt164Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Declaration order has no effect on behaviour. MinusvTOT sits between MinusvNeg and
        ''' MinusvEsenti, so the parts of that total are not grouped together in this row.
        ''' </summary>
        Public Overloads Property AltreMinusv() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.AltreMinusvColumn), dt760_072.AltreMinusvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.AltreMinusvColumn), Value, dt760_072.AltreMinusvColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AltreMinusv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.AltreMinusvColumn), dt760_072.AltreMinusvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DiCuiAreaFinanz is independent of DiCuiLeasing and of every total. Setting it touches
        ''' only its own column.
        ''' </summary>
        Public Overloads Property DiCuiAreaFinanz() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.DiCuiAreaFinanzColumn), dt760_072.DiCuiAreaFinanzColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.DiCuiAreaFinanzColumn), Value, dt760_072.DiCuiAreaFinanzColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property DiCuiAreaFinanz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.DiCuiAreaFinanzColumn), dt760_072.DiCuiAreaFinanzColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Despite its name, MinusvNeg gets no sign treatment of its own. Its plain getter passes
        ''' False and its Boolean getter passes bolNegative, exactly like every other amount.
        ''' </summary>
        Public Overloads Property MinusvNeg() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.MinusvNegColumn), dt760_072.MinusvNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.MinusvNegColumn), Value, dt760_072.MinusvNegColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property MinusvNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.MinusvNegColumn), dt760_072.MinusvNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This total is stored, not computed. AltreMinusv, MinusvNeg and MinusvEsenti can be set
        ''' without it changing, so any check that the parts add up has to be done by the caller.
        ''' </summary>
        Public Overloads Property MinusvTOT() As Long
            Get
                ' Reading MinusvTOT returns what was last stored in its column, whatever the
                ' current values of AltreMinusv, MinusvNeg and MinusvEsenti.
                Return Me.GetFieldlong(Me(dt760_072.MinusvTOTColumn), dt760_072.MinusvTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.MinusvTOTColumn), Value, dt760_072.MinusvTOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property MinusvTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.MinusvTOTColumn), dt760_072.MinusvTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' MinusvEsenti is the last of the three parts named in the MinusvTOT comment. Its
        ''' accessors are identical in shape to those of the other two.
        ''' </summary>
        Public Overloads Property MinusvEsenti() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.MinusvEsentiColumn), dt760_072.MinusvEsentiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.MinusvEsentiColumn), Value, dt760_072.MinusvEsentiColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property MinusvEsenti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.MinusvEsentiColumn), dt760_072.MinusvEsentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AmmNoDedBeniMat and AmmNoDedBeniNoMat differ only by No. Each pair names its own column
        ''' six times: twice in the plain getter, twice in the setter and twice in the Boolean
        ''' getter. If one of those six points at the sibling column, the value and the name no
        ''' longer match.
        ''' </summary>
        Public Overloads Property AmmNoDedBeniMat() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.AmmNoDedBeniMatColumn), dt760_072.AmmNoDedBeniMatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.AmmNoDedBeniMatColumn), Value, dt760_072.AmmNoDedBeniMatColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AmmNoDedBeniMat(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.AmmNoDedBeniMatColumn), dt760_072.AmmNoDedBeniMatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The six column references for AmmNoDedBeniNoMat must all name AmmNoDedBeniNoMatColumn,
        ''' as the sibling's must all name its own.
        ''' </summary>
        Public Overloads Property AmmNoDedBeniNoMat() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.AmmNoDedBeniNoMatColumn), dt760_072.AmmNoDedBeniNoMatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.AmmNoDedBeniNoMatColumn), Value, dt760_072.AmmNoDedBeniNoMatColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AmmNoDedBeniNoMat(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.AmmNoDedBeniNoMatColumn), dt760_072.AmmNoDedBeniNoMatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AmmNoDed102bis is stored independently of the other AmmNoDed amounts. Nothing in this
        ''' row sums them.
        ''' </summary>
        Public Overloads Property AmmNoDed102bis() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.AmmNoDed102bisColumn), dt760_072.AmmNoDed102bisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.AmmNoDed102bisColumn), Value, dt760_072.AmmNoDed102bisColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AmmNoDed102bis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.AmmNoDed102bisColumn), dt760_072.AmmNoDed102bisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AmmNoDed_c1 uses the same two-overload pattern. Its suffix brings no special rule in
        ''' this class.
        ''' </summary>
        Public Overloads Property AmmNoDed_c1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.AmmNoDed_c1Column), dt760_072.AmmNoDed_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.AmmNoDed_c1Column), Value, dt760_072.AmmNoDed_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with the other amounts, passing False here gives the same result as AmmNoDed_c1.
        ''' </summary>
        Public Overloads ReadOnly Property AmmNoDed_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.AmmNoDed_c1Column), dt760_072.AmmNoDed_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property is read-write with no argument, like the plain form of the other amounts.
        ''' </summary>
        Public Overloads Property AmmNoDed104() As Long
            Get
                ' AmmNoDed104 is the only amount in this row without an overload taking
                ' bolNegative. Code that reads every amount with a flag has to read this one
                ' through this getter, which always passes False.
                Return Me.GetFieldlong(Me(dt760_072.AmmNoDed104Column), dt760_072.AmmNoDed104Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes use the same three-argument SetField call as the other setters, so
                ' storing this amount behaves no differently from storing the rest.
                Me.SetField(Me(dt760_072.AmmNoDed104Column), Value, dt760_072.AmmNoDed104Column.ColumnName)
            End Set
        End Property

    End Class

End Class
