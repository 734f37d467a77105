Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' Text fields are read through GetFieldString with no sign flag. Only the Long amounts
        ''' have a second, flagged reader.
        ''' </summary>
        Public Property IntroCreImmGeo() As String
            Get
                ' The cell is fetched through the row's default indexer with the column object
                ' taken from dtBIL_005, and that column's name is passed alongside. GetFieldString
                ' therefore receives both the current cell value and the name that identifies it.
                ' Every getter in this class follows the same two-argument pattern, plus a flag
                ' for Long amounts.
                Return Me.GetFieldString(Me(Me.dtBIL_005.IntroCreImmGeoColumn), Me.dtBIL_005.IntroCreImmGeoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives the cell's current value first, then the new value, then the
                ' column name. The String and Long setters in this class all use this same
                ' three-argument call, so one shape serves every column type here.
                Me.SetField(Me(Me.dtBIL_005.IntroCreImmGeoColumn), value, Me.dtBIL_005.IntroCreImmGeoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This comment text has its own column and is independent of IntroCreImmGeo above. Setting
        ''' either text property leaves the other unchanged.
        ''' </summary>
        Public Property CommentoCreImmGeo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.CommentoCreImmGeoColumn), Me.dtBIL_005.CommentoCreImmGeoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_005.CommentoCreImmGeoColumn), value, Me.dtBIL_005.CommentoCreImmGeoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each amount comes as a pair of properties under one name. This read-write form always
        ''' reads with the flag False, and the read-only overload below passes the caller's flag
        ''' through. Writes take no flag, so a value is always stored exactly as given.
        ''' </summary>
        Public Property Q_BIII2a() As Long
            Get
                ' The plain getter hard-codes False as the third argument. Code that reads
                ' row.Q_BIII2a without parentheses can never request the flagged reading; it has
                ' to call the overload with a Boolean.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII2aColumn), Me.dtBIL_005.Q_BIII2aColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.Q_BIII2aColumn), value, Me.dtBIL_005.Q_BIII2aColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload differs from the property above only by bridator Boolean parameter.
        ''' Passing False gives the same result as the plain getter.
        ''' </summary>
        Public ReadOnly Property Q_BIII2a(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded to GetFieldlong unchanged. This overload reads the same
                ' column as the read-write property, so both forms start from the same stored
                ' value and differ only in the flag GetFieldlong receives.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII2aColumn), Me.dtBIL_005.Q_BIII2aColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_BIII2b through Q_BIII2dbis repeat the Q_BIII2a pattern, each bound to its own column.
        ''' When adding or copying one, the column reference must be changed in all of its getter,
        ''' setter and overload. A single stale reference would silently read or write a
        ''' neighbouring amount.
        ''' </summary>
        Public Property Q_BIII2b() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII2bColumn), Me.dtBIL_005.Q_BIII2bColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value is passed to SetField as given. No sign flag applies on the way in, so
                ' any flagged handling exists only on the read side.
                Me.SetField(Me(Me.dtBIL_005.Q_BIII2bColumn), value, Me.dtBIL_005.Q_BIII2bColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged overload has no setter, so an assignment such as row.Q_BIII2b(True) = x does
        ''' not compile. Writes must go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Q_BIII2b(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII2bColumn), Me.dtBIL_005.Q_BIII2bColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_BIII2c() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII2cColumn), Me.dtBIL_005.Q_BIII2cColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.Q_BIII2cColumn), value, Me.dtBIL_005.Q_BIII2cColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload takes the flag per call. For example, row.Q_BIII2c(True) and
        ''' row.Q_BIII2c(False) read the same cell but hand GetFieldlong different third arguments.
        ''' </summary>
        Public ReadOnly Property Q_BIII2c(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII2cColumn), Me.dtBIL_005.Q_BIII2cColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_BIII2d() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII2dColumn), Me.dtBIL_005.Q_BIII2dColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.Q_BIII2dColumn), value, Me.dtBIL_005.Q_BIII2dColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_BIII2d(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII2dColumn), Me.dtBIL_005.Q_BIII2dColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The dbis amount is a separate column, not derived from Q_BIII2d. Writing one leaves the
        ''' other exactly as it was.
        ''' </summary>
        Public Property Q_BIII2dbis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII2dbisColumn), Me.dtBIL_005.Q_BIII2dbisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.Q_BIII2dbisColumn), value, Me.dtBIL_005.Q_BIII2dbisColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_BIII2dbis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII2dbisColumn), Me.dtBIL_005.Q_BIII2dbisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This introductory text precedes the resale-obligation amounts and sits in its own
        ''' column. Like the other text fields, it is read without a sign flag.
        ''' </summary>
        Public Property IntroCreRetro() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.IntroCreRetroColumn), Me.dtBIL_005.IntroCreRetroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_005.IntroCreRetroColumn), value, Me.dtBIL_005.IntroCreRetroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each of the five resale-obligation amounts, from CreRetroContr through CreRetroAltri,
        ''' writes only bridator own column.
        ''' </summary>
        Public Property CreRetroContr() As Long
            Get
                ' The getter reads CreRetroContrColumn with False. It is the same call as
                ' CreRetroContr(False) through the overload below.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CreRetroContrColumn), Me.dtBIL_005.CreRetroContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.CreRetroContrColumn), value, Me.dtBIL_005.CreRetroContrColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only True changes what GetFieldlong receives compared with the plain getter. Both forms
        ''' read the single CreRetroContrColumn cell.
        ''' </summary>
        Public ReadOnly Property CreRetroContr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CreRetroContrColumn), Me.dtBIL_005.CreRetroContrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreRetroColl() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CreRetroCollColumn), Me.dtBIL_005.CreRetroCollColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.CreRetroCollColumn), value, Me.dtBIL_005.CreRetroCollColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreRetroColl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CreRetroCollColumn), Me.dtBIL_005.CreRetroCollColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreRetroCranti follows the identical getter, setter and overload pattern, each part
        ''' bound to CreRetroCrantiColumn alone.
        ''' </summary>
        Public Property CreRetroCranti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CreRetroCrantiColumn), Me.dtBIL_005.CreRetroCrantiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.CreRetroCrantiColumn), value, Me.dtBIL_005.CreRetroCrantiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreRetroCranti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CreRetroCrantiColumn), Me.dtBIL_005.CreRetroCrantiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreRetroControllo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CreRetroControlloColumn), Me.dtBIL_005.CreRetroControlloColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.CreRetroControlloColumn), value, Me.dtBIL_005.CreRetroControlloColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreRetroControllo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CreRetroControlloColumn), Me.dtBIL_005.CreRetroControlloColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreRetroAltri is the last of the five amounts whose column CreRetroTot sits beside. It
        ''' is a separate cell, and it is not folded into the total by this class.
        ''' </summary>
        Public Property CreRetroAltri() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CreRetroAltriColumn), Me.dtBIL_005.CreRetroAltriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.CreRetroAltriColumn), value, Me.dtBIL_005.CreRetroAltriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreRetroAltri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CreRetroAltriColumn), Me.dtBIL_005.CreRetroAltriColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The total is a column of bridator own, not a sum of the five amounts above. Setting those
        ''' amounts leaves it unchanged, so it has to be written separately to stay in step with
        ''' them.
        ''' </summary>
        Public Property CreRetroTot() As Long
            Get
                ' Reading the total returns only what GetFieldlong derives from CreRetroTotColumn.
                ' For example, if CreRetroContr is set to 100 and CreRetroColl to 50 and the total
                ' is never assigned, CreRetroTot still reads its earlier cell value, not 150.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CreRetroTotColumn), Me.dtBIL_005.CreRetroTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning the total writes only CreRetroTotColumn. It does not split the value
                ' across the five amounts, so those keep whatever they held before.
                Me.SetField(Me(Me.dtBIL_005.CreRetroTotColumn), value, Me.dtBIL_005.CreRetroTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of the total works like those of the five amounts. It reads the total's
        ''' own cell with the caller's flag and does no summing.
        ''' </summary>
        Public ReadOnly Property CreRetroTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CreRetroTotColumn), Me.dtBIL_005.CreRetroTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The comment text for the resale group is stored apart from its introduction in
        ''' IntroCreRetro. Both are plain String columns read without a flag.
        ''' </summary>
        Public Property CommentoCreRetro() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.CommentoCreRetroColumn), Me.dtBIL_005.CommentoCreRetroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_005.CommentoCreRetroColumn), value, Me.dtBIL_005.CommentoCreRetroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This introductory text opens the group of holding amounts that follows. It maps to
        ''' IntroValImmoFinColumn and is unaffected by any of those amounts.
        ''' </summary>
        Public Property IntroValImmoFin() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.IntroValImmoFinColumn), Me.dtBIL_005.IntroValImmoFinColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_005.IntroValImmoFinColumn), value, Me.dtBIL_005.IntroValImmoFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The book value and the fair value of the same holding are kept in separate columns, and
        ''' neither setter touches the other.
        ''' </summary>
        Public Property PartContrValCont() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.PartContrValContColumn), Me.dtBIL_005.PartContrValContColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Setting the book value to 1000 leaves PartContrFair at its previous value. The
                ' two are written by separate setters to separate columns, so keeping them
                ' consistent is up to the caller.
                Me.SetField(Me(Me.dtBIL_005.PartContrValContColumn), value, Me.dtBIL_005.PartContrValContColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PartContrValCont(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged book-value read uses the same column as PartContrValCont and passes
                ' bolNegative straight through.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.PartContrValContColumn), Me.dtBIL_005.PartContrValContColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PartContrFair() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.PartContrFairColumn), Me.dtBIL_005.PartContrFairColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The fair-value setter writes PartContrFairColumn only, passing the cell's
                ' current value and the new value to SetField in the usual order.
                Me.SetField(Me(Me.dtBIL_005.PartContrFairColumn), value, Me.dtBIL_005.PartContrFairColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PartContrFair(ByVal bolNegative As Boolean) As Long
            Get
                ' As with the book value, this overload reads PartContrFairColumn with the
                ' caller's flag and has no setter.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.PartContrFairColumn), Me.dtBIL_005.PartContrFairColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Only the read-write form is defined for this amount. Since it has no flagged read-only
        ''' overload, the sign flag cannot be passed when reading it.
        ''' </summary>
        Public Property PartSottoValCont() As Long
            Get
                ' The fixed False here is the only way this amount is read through the class. A
                ' caller asking for row.PartSottoValCont(True) gets a compile error rather than a
                ' flagged read.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.PartSottoValContColumn), Me.dtBIL_005.PartSottoValContColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter follows the same pattern as the other amounts, so writing this column
                ' works exactly like writing one that has an overload.
                Me.SetField(Me(Me.dtBIL_005.PartSottoValContColumn), value, Me.dtBIL_005.PartSottoValContColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
