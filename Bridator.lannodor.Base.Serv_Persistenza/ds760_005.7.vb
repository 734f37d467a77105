Partial Public Class ds760_005
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_005Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each Long amount has two readers. This parameterless one always passes False as the
        ''' negative-handling flag, so it returns the same as S114AddBanche(False). Bridator setter is
        ''' the only writer for the column.
        ''' </summary>
        Public Property S114AddBanche As Long
            Get
                ' The cell value and the column name are passed separately. Any change to the
                ' column name reaches GetFieldlong only through dt760_005.
                Return Me.GetFieldlong(Me(Me.dt760_005.S114AddBancheColumn), Me.dt760_005.S114AddBancheColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter reads the column's present value through the row indexer before
                ' SetField runs, so SetField gets the old value, the new Long and the column name
                ' together. On a deleted row this read already throws, because the DataRow indexer
                ' refuses access to the current values of deleted rows.
                Me.SetField(Me(Me.dt760_005.S114AddBancheColumn), Value, Me.dt760_005.S114AddBancheColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This read-only overload passes the caller's flag unchanged to GetFieldlong. It has no
        ''' setter, so writes go through the parameterless S114AddBanche. Every Long column in this
        ''' row follows the same pattern.
        ''' </summary>
        Public ReadOnly Property S114AddBanche(ByVal bolNegative As Boolean) As Long
            Get
                ' A caller chooses this reader by giving an argument, as in
                ' row.S114AddBanche(True). Writing row.S114AddBanche with no argument resolves to
                ' the parameterless property. Both forms read the cell at call time, so nothing is
                ' cached between them.
                Return Me.GetFieldlong(Me(Me.dt760_005.S114AddBancheColumn), Me.dt760_005.S114AddBancheColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S184DaRN follows the Long pattern. Its parameterless getter fixes the flag at False, and
        ''' its setter is the only form under this name that can be assigned.
        ''' </summary>
        Public Property S184DaRN As Long
            Get
                ' Arguments are evaluated left to right, so the cell is read through the indexer
                ' before ColumnName is taken. A column that belongs to another table makes the
                ' indexer throw before GetFieldlong is reached.
                Return Me.GetFieldlong(Me(Me.dt760_005.S184DaRNColumn), Me.dt760_005.S184DaRNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value arrives as a 64-bit Long and is handed to SetField as is. The setter makes
                ' no range or sign check of its own.
                Me.SetField(Me(Me.dt760_005.S184DaRNColumn), Value, Me.dt760_005.S184DaRNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' row.S184DaRN(True) and row.S184DaRN(False) differ only in the flag handed to
        ''' GetFieldlong. The False case returns the same result as row.S184DaRN.
        ''' </summary>
        Public ReadOnly Property S184DaRN(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is not stored in the row. Each call passes its own, so two callers
                ' reading the same cell with different flags do not affect each other.
                Return Me.GetFieldlong(Me(Me.dt760_005.S184DaRNColumn), Me.dt760_005.S184DaRNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S184DaTN As Long
            Get
                ' S184DaTNColumn is named twice in this call, once to read the cell and once for
                ' its name. Editing one reference without the other would send GetFieldlong a
                ' value and a name taken from different columns.
                Return Me.GetFieldlong(Me(Me.dt760_005.S184DaTNColumn), Me.dt760_005.S184DaTNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S184DaTNColumn), Value, Me.dt760_005.S184DaTNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Because this overload is ReadOnly, an assignment such as row.S184DaTN(True) = 5 does not
        ''' compile. Writes must use row.S184DaTN = 5 instead.
        ''' </summary>
        Public ReadOnly Property S184DaTN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184DaTNColumn), Me.dt760_005.S184DaTNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S184DaGN As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184DaGNColumn), Me.dt760_005.S184DaGNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The indexer is evaluated on every set as well as every get. Each assignment
                ' therefore reads the cell before SetField is called.
                Me.SetField(Me(Me.dt760_005.S184DaGNColumn), Value, Me.dt760_005.S184DaGNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S184DaGN(ByVal bolNegative As Boolean) As Long
            Get
                ' Only GetFieldlong interprets bolNegative. This reader adds no handling of its
                ' own before or after the call.
                Return Me.GetFieldlong(Me(Me.dt760_005.S184DaGNColumn), Me.dt760_005.S184DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S184Diff As Long
            Get
                ' The parameterless read and the overload's False case are two separate calls.
                ' They must stay in step, with the same column and the same flag value.
                Return Me.GetFieldlong(Me(Me.dt760_005.S184DiffColumn), Me.dt760_005.S184DiffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S184DiffColumn), Value, Me.dt760_005.S184DiffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S184Diff(ByVal bolNegative As Boolean) As Long
            Get
                ' Whatever GetFieldlong returns for this column and flag is returned unchanged.
                ' This reader does no rounding, clamping or sign change.
                Return Me.GetFieldlong(Me(Me.dt760_005.S184DiffColumn), Me.dt760_005.S184DiffColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S184ReddEse_RF and S184ReddEse_RH below have identical bodies apart from the column
        ''' property they use. An edit to either one must keep naming its own column.
        ''' </summary>
        Public Property S184ReddEse_RF As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184ReddEse_RFColumn), Me.dt760_005.S184ReddEse_RFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S184ReddEse_RFColumn), Value, Me.dt760_005.S184ReddEse_RFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S184ReddEse_RF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184ReddEse_RFColumn), Me.dt760_005.S184ReddEse_RFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S184ReddEse_RH As Long
            Get
                ' The flag is False here, as in every parameterless Long getter in the row. This
                ' keeps row.S184ReddEse_RH equal to row.S184ReddEse_RH(False).
                Return Me.GetFieldlong(Me(Me.dt760_005.S184ReddEse_RHColumn), Me.dt760_005.S184ReddEse_RHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S184ReddEse_RHColumn), Value, Me.dt760_005.S184ReddEse_RHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S184ReddEse_RH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184ReddEse_RHColumn), Me.dt760_005.S184ReddEse_RHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S184Fruito As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184FruitoColumn), Me.dt760_005.S184FruitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The new amount replaces the cell through SetField only. No other column of the
                ' row is touched by this setter.
                Me.SetField(Me(Me.dt760_005.S184FruitoColumn), Value, Me.dt760_005.S184FruitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S184Fruito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184FruitoColumn), Me.dt760_005.S184FruitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This pair reads and writes only S184TotAgevColumn. S184TotAgevAcc, further down, is a
        ''' separate column with its own accessors.
        ''' </summary>
        Public Property S184TotAgev As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184TotAgevColumn), Me.dt760_005.S184TotAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S184TotAgevColumn), Value, Me.dt760_005.S184TotAgevColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S184TotAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184TotAgevColumn), Me.dt760_005.S184TotAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S184Perdite As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184PerditeColumn), Me.dt760_005.S184PerditeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A negative Long is accepted here just like a positive one. Any handling of
                ' negatives happens on the read side, through the flag given to GetFieldlong.
                Me.SetField(Me(Me.dt760_005.S184PerditeColumn), Value, Me.dt760_005.S184PerditeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S184Perdite(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184PerditeColumn), Me.dt760_005.S184PerditeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S184Perdite_RHOrd has its own column, separate from S184Perdite above. Setting one
        ''' leaves the other's cell as it was.
        ''' </summary>
        Public Property S184Perdite_RHOrd As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184Perdite_RHOrdColumn), Me.dt760_005.S184Perdite_RHOrdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S184Perdite_RHOrdColumn), Value, Me.dt760_005.S184Perdite_RHOrdColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S184Perdite_RHOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184Perdite_RHOrdColumn), Me.dt760_005.S184Perdite_RHOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This is the only text column here. GetFieldString takes no negative-handling flag, so
        ''' the property has no overloaded reader, and Nothing or an empty string is handed to
        ''' SetField as given.
        ''' </summary>
        Public Property S184TraspStrada As String
            Get
                ' GetFieldString receives the cell and the column name but no flag. Whatever it
                ' returns for an empty cell goes straight back to the caller.
                Return Me.GetFieldString(Me(Me.dt760_005.S184TraspStradaColumn), Me.dt760_005.S184TraspStradaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The String is passed to SetField as given. This setter does no trimming or
                ' length check.
                Me.SetField(Me(Me.dt760_005.S184TraspStradaColumn), Value, Me.dt760_005.S184TraspStradaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Both limit columns that follow are Long amounts with the same pair of readers. Keep the
        ''' getter's False and the overload's flag consistent with the other amounts, so a caller
        ''' gets matching results whichever form it uses.
        ''' </summary>
        Public Property S184LimDed As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184LimDedColumn), Me.dt760_005.S184LimDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As in every Long setter here, the old cell value is read first and passed as
                ' SetField's first argument, ahead of the new value.
                Me.SetField(Me(Me.dt760_005.S184LimDedColumn), Value, Me.dt760_005.S184LimDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S184LimDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184LimDedColumn), Me.dt760_005.S184LimDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This column and S184GG are Short. They are read through GetFieldShort, which takes no
        ''' negative-handling flag, so neither has an overloaded reader. A value outside -32768 to
        ''' 32767 cannot reach the setter, because it does not fit the Short parameter.
        ''' </summary>
        Public Property S184TotDip As Short
            Get
                ' GetFieldShort returns a Short directly. A caller assigning the result to an
                ' Integer or a Long gets a widening conversion with no loss.
                Return Me.GetFieldShort(Me(Me.dt760_005.S184TotDipColumn), Me.dt760_005.S184TotDipColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' A caller holding an Integer or a Long must convert it first, for example with
                ' CShort(n). CShort throws OverflowException when n lies outside Short's range, so
                ' the exception is raised in the caller and never reaches this setter.
                Me.SetField(Me(Me.dt760_005.S184TotDipColumn), Value, Me.dt760_005.S184TotDipColumn.ColumnName)
            End Set
        End Property
        
        Public Property S184GG As Short
            Get
                ' S184GG is read like S184TotDip, without a flag. Code that expects a bolNegative
                ' overload under this name will not compile.
                Return Me.GetFieldShort(Me(Me.dt760_005.S184GGColumn), Me.dt760_005.S184GGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_005.S184GGColumn), Value, Me.dt760_005.S184GGColumn.ColumnName)
            End Set
        End Property
        
        Public Property S184LimMaxDed As Long
            Get
                ' S184LimMaxDed, S184LimMaxDedRes and S184LimDed each use a different column
                ' property of dt760_005. Their accessors must not be swapped when they are edited.
                Return Me.GetFieldlong(Me(Me.dt760_005.S184LimMaxDedColumn), Me.dt760_005.S184LimMaxDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S184LimMaxDedColumn), Value, Me.dt760_005.S184LimMaxDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S184LimMaxDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184LimMaxDedColumn), Me.dt760_005.S184LimMaxDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S184LimMaxDedRes As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184LimMaxDedResColumn), Me.dt760_005.S184LimMaxDedResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter forwards exactly one Long, so storing a result here means computing
                ' it beforehand. No arithmetic happens inside this accessor.
                Me.SetField(Me(Me.dt760_005.S184LimMaxDedResColumn), Value, Me.dt760_005.S184LimMaxDedResColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S184LimMaxDedRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184LimMaxDedResColumn), Me.dt760_005.S184LimMaxDedResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S184TotAgevAcc As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184TotAgevAccColumn), Me.dt760_005.S184TotAgevAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S184TotAgevAccColumn), Value, Me.dt760_005.S184TotAgevAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S184TotAgevAcc(ByVal bolNegative As Boolean) As Long
            Get
                ' Like the other overloads, this one re-reads the cell on every call. A value set
                ' just before is returned on the next read.
                Return Me.GetFieldlong(Me(Me.dt760_005.S184TotAgevAccColumn), Me.dt760_005.S184TotAgevAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S166IIPer As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S166IIPerColumn), Me.dt760_005.S166IIPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' S166IIPer and S166IPer below differ in name by one letter and use separate
                ' columns. Check which one you mean when editing or calling them.
                Me.SetField(Me(Me.dt760_005.S166IIPerColumn), Value, Me.dt760_005.S166IIPerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S166IIPer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S166IIPerColumn), Me.dt760_005.S166IIPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S166IPer As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S166IPerColumn), Me.dt760_005.S166IPerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S166IPerColumn), Value, Me.dt760_005.S166IPerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S166IPer(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload closes the row's set of Long readers. A new Long column needs both
                ' a property pair like these and a matching column property on dt760_005, since
                ' every accessor reads its column from there.
                Return Me.GetFieldlong(Me(Me.dt760_005.S166IPerColumn), Me.dt760_005.S166IPerColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
