' Typed accessors for one row of the 760_005 table in ds760_Obbligatori, exposing each column as a
' Long or Short property. Every getter reads the raw cell with Me.Item, using a column object
' taken from dt760_005, and hands it with that column's name to an inherited conversion helper.
' Every setter hands SetField the current cell content, the new value and the column name. Most
' Long columns come as a pair: a read-write property that always passes False as the flag, and a
' read-only overload where the caller supplies it. The two Flag columns use GetFieldShort and take
' no flag, and each accessor names only its own column.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Only the flagged read-only form is declared for ReddEsRH_ZTrust, so nothing in this
        ''' class assigns this column.
        ''' </summary>
        Public ReadOnly Property ReddEsRH_ZTrust(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is passed through unchanged, so ReddEsRH_ZTrust(True) and
                ' ReddEsRH_ZTrust(False) read the same cell and differ only in how the helper
                ' treats the flag.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddEsRH_ZTrustColumn), dt760_005.ReddEsRH_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEsFruito_Z() As Long
            Get
                ' The cell and bridator column name go to the helper together. How an empty or null
                ' cell is handled, and what the flag changes, is decided by GetFieldlong, not by
                ' this class.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddEsFruito_ZColumn), dt760_005.ReddEsFruito_ZColumn.ColumnName, False)
            End Get
            Set
                ' The column object itself is not passed here. SetField gets the cell's current
                ' content read through Item, the new Long and the column name, in that order.
                Me.SetField(Me.Item(Me.dt760_005.ReddEsFruito_ZColumn), value, dt760_005.ReddEsFruito_ZColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overloaded on bridator parameter alone, which VB allows because the signatures differ. It
        ''' must be ReadOnly because it has no Set.
        ''' </summary>
        Public ReadOnly Property ReddEsFruito_Z(ByVal bolNegative As Boolean) As Long
            Get
                ' Reading ReddEsFruito_Z with no argument makes the same call as
                ' ReddEsFruito_Z(False), because the parameterless getter hard-codes False. Only a
                ' True argument gives callers anything the read-write property does not.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddEsFruito_ZColumn), dt760_005.ReddEsFruito_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each _ZTrust property reads and writes only bridator own column. Setting it never changes the
        ''' matching _Z amount, and setting that amount never changes this one.
        ''' </summary>
        Public Property ReddEsFruito_ZTrust() As Long
            Get
                ' Item returns the cell's current version, so on a row whose RowState is Deleted
                ' this read throws DeletedRowInaccessibleException before GetFieldlong is reached.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddEsFruito_ZTrustColumn), dt760_005.ReddEsFruito_ZTrustColumn.ColumnName, False)
            End Get
            Set
                ' Setting also reads the cell first through Item. On a deleted row the assignment
                ' therefore fails at that read, and SetField never runs.
                Me.SetField(Me.Item(Me.dt760_005.ReddEsFruito_ZTrustColumn), value, dt760_005.ReddEsFruito_ZTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsFruito_ZTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddEsFruito_ZTrustColumn), dt760_005.ReddEsFruito_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotAgev_Z() As Long
            Get
                ' TotAgev_Z follows the same pair pattern. Only the column object changes, taken
                ' from TotAgev_ZColumn for both the cell lookup and the name.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.TotAgev_ZColumn), dt760_005.TotAgev_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.TotAgev_ZColumn), value, dt760_005.TotAgev_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAgev_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.TotAgev_ZColumn), dt760_005.TotAgev_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotAgev_ZTrust() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.TotAgev_ZTrustColumn), dt760_005.TotAgev_ZTrustColumn.ColumnName, False)
            End Get
            Set
                ' The trust amount for TotAgev is written to its own column. Code that needs both
                ' TotAgev_Z and TotAgev_ZTrust set must assign each one.
                Me.SetField(Me.Item(Me.dt760_005.TotAgev_ZTrustColumn), value, dt760_005.TotAgev_ZTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAgev_ZTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.TotAgev_ZTrustColumn), dt760_005.TotAgev_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdRF_Z() As Long
            Get
                ' PerdRF_Z and PerdRF_ZTrust, further down, are separate columns with separate
                ' accessors. The default False flag applies to each independently.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdRF_ZColumn), dt760_005.PerdRF_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.PerdRF_ZColumn), value, dt760_005.PerdRF_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdRF_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdRF_ZColumn), dt760_005.PerdRF_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdRG_Z() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdRG_ZColumn), dt760_005.PerdRG_ZColumn.ColumnName, False)
            End Get
            Set
                ' As with every setter here, the Long value goes to SetField unchanged, and no
                ' range or sign check happens in this class before the call.
                Me.SetField(Me.Item(Me.dt760_005.PerdRG_ZColumn), value, dt760_005.PerdRG_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdRG_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdRG_ZColumn), dt760_005.PerdRG_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Flag columns are read with GetFieldShort, which takes only the cell and the name. No
        ''' Boolean overload exists, so callers cannot pass a bolNegative choice for a flag.
        ''' </summary>
        Public Property FlagPerdRHOrd_Z() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_005.FlagPerdRHOrd_ZColumn), dt760_005.FlagPerdRHOrd_ZColumn.ColumnName)
            End Get
            Set
                ' The value is a Short. A Long assigned to this property must fit -32768 to 32767,
                ' so 40000, for example, fails: it is rejected at compile time under Option
                ' Strict, or raises OverflowException at run time when integer overflow checks are
                ' on.
                Me.SetField(Me.Item(Me.dt760_005.FlagPerdRHOrd_ZColumn), value, dt760_005.FlagPerdRHOrd_ZColumn.ColumnName)
            End Set
        End Property
        
        Public Property PerdRHOrd_Z() As Long
            Get
                ' PerdRHOrd_Z sits beside FlagPerdRHOrd_Z but lives in a different column. Writing
                ' the amount leaves the flag as it was, and writing the flag leaves the amount.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdRHOrd_ZColumn), dt760_005.PerdRHOrd_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.PerdRHOrd_ZColumn), value, dt760_005.PerdRHOrd_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdRHOrd_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdRHOrd_ZColumn), dt760_005.PerdRHOrd_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagPerdDiCuiPiena_Z() As Short
            Get
                ' This is the second and last Short flag in the class and works like
                ' FlagPerdRHOrd_Z: a plain read through GetFieldShort with no flag argument.
                Return Me.GetFieldShort(Me.Item(Me.dt760_005.FlagPerdDiCuiPiena_ZColumn), dt760_005.FlagPerdDiCuiPiena_ZColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.FlagPerdDiCuiPiena_ZColumn), value, dt760_005.FlagPerdDiCuiPiena_ZColumn.ColumnName)
            End Set
        End Property
        
        Public Property PerdDiCuiPiena_Z() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdDiCuiPiena_ZColumn), dt760_005.PerdDiCuiPiena_ZColumn.ColumnName, False)
            End Get
            Set
                ' The amount is paired with FlagPerdDiCuiPiena_Z only by name. No code here keeps
                ' the two consistent when either one is assigned.
                Me.SetField(Me.Item(Me.dt760_005.PerdDiCuiPiena_ZColumn), value, dt760_005.PerdDiCuiPiena_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdDiCuiPiena_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdDiCuiPiena_ZColumn), dt760_005.PerdDiCuiPiena_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEsRC_Z() As Long
            Get
                ' ReddEsRC_Z and ReddEsRD_Z, which follows, repeat the pair pattern unchanged,
                ' each bound to its own column from dt760_005.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddEsRC_ZColumn), dt760_005.ReddEsRC_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.ReddEsRC_ZColumn), value, dt760_005.ReddEsRC_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsRC_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddEsRC_ZColumn), dt760_005.ReddEsRC_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEsRD_Z() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddEsRD_ZColumn), dt760_005.ReddEsRD_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.ReddEsRD_ZColumn), value, dt760_005.ReddEsRD_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsRD_Z(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged overload of ReddEsRD_Z has no setter. Assignment goes through the
                ' parameterless ReddEsRD_Z property.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.ReddEsRD_ZColumn), dt760_005.ReddEsRD_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdRF_ZTrust() As Long
            Get
                ' The trust column for PerdRF has the same read-write and flagged-read pair as
                ' PerdRF_Z. Reads of one never consult the other.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdRF_ZTrustColumn), dt760_005.PerdRF_ZTrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.PerdRF_ZTrustColumn), value, dt760_005.PerdRF_ZTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdRF_ZTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdRF_ZTrustColumn), dt760_005.PerdRF_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdRH_ZTrust() As Long
            Get
                ' PerdRH_ZTrust is declared with both forms, unlike ReddEsRH_ZTrust at the top of
                ' the class, which has only the flagged read.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdRH_ZTrustColumn), dt760_005.PerdRH_ZTrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.PerdRH_ZTrustColumn), value, dt760_005.PerdRH_ZTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdRH_ZTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdRH_ZTrustColumn), dt760_005.PerdRH_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdIll_ZTrust() As Long
            Get
                ' PerdIll_ZTrust follows the same pattern: the default read passes False, and the
                ' overload below passes the caller's flag.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdIll_ZTrustColumn), dt760_005.PerdIll_ZTrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.PerdIll_ZTrustColumn), value, dt760_005.PerdIll_ZTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdIll_ZTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdIll_ZTrustColumn), dt760_005.PerdIll_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Every accessor looks up bridator column through the matching property of dt760_005 and that
        ''' column's ColumnName. If a column is renamed in the table class, each reference here must
        ''' be renamed with it.
        ''' </summary>
        Public Property F_1DaRF() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.F_1DaRFColumn), dt760_005.F_1DaRFColumn.ColumnName, False)
            End Get
            Set
                ' F_1DaRF is stored as a Long like the amount columns and goes through the same
                ' SetField call. The class places no limit on its value.
                Me.SetField(Me.Item(Me.dt760_005.F_1DaRFColumn), value, dt760_005.F_1DaRFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F_1DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.F_1DaRFColumn), dt760_005.F_1DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H_1DaRH() As Long
            Get
                ' H_1DaRH mirrors F_1DaRF: a Long column read with a False flag unless the
                ' overload below is used.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.H_1DaRHColumn), dt760_005.H_1DaRHColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_005.H_1DaRHColumn), value, dt760_005.H_1DaRHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H_1DaRH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.H_1DaRHColumn), dt760_005.H_1DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdRHSempl_ZTrust() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdRHSempl_ZTrustColumn), dt760_005.PerdRHSempl_ZTrustColumn.ColumnName, False)
            End Get
            Set
                ' The last trust column works like the others. A new column added to the row would
                ' need both the read-write property and the flagged overload written this way,
                ' each pointing at its own dt760_005 column.
                Me.SetField(Me.Item(Me.dt760_005.PerdRHSempl_ZTrustColumn), value, dt760_005.PerdRHSempl_ZTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdRHSempl_ZTrust(ByVal bolNegative As Boolean) As Long
            Get
                ' The bolNegative overload is the only accessor for this column that lets the
                ' caller choose the flag. The parameterless getter above always sends False.
                Return Me.GetFieldlong(Me.Item(Me.dt760_005.PerdRHSempl_ZTrustColumn), dt760_005.PerdRHSempl_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
