' Adds typed accessors to the row class of the ds760_023 dataset, so callers read and write the
' columns of table 760_023 by property instead of through the raw row indexer. Each property looks
' up its column object on dt760_023, reads the current cell with the row's indexer, and passes
' both the value and the column name to helpers inherited from DataRowBase, which convert on read
' and store on write. Text columns use GetFieldString and SetField, the one Int16 column uses
' GetFieldShort behind a 0-or-1 guard, and the Long amount columns use GetFieldlong with a Boolean
' flag.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_023
    Inherits DataSetBase

    '--- 760_023
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_023Row
        Inherits DataRowBase

        ''' <summary>
        ''' The getter reads the cell through the indexer first, so GetFieldString receives both the
        ''' stored value and the column name; how an empty cell becomes a string is decided inside
        ''' that helper, not here.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_023.FLAGColumn), dt760_023.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Text setters write whatever string they are given, with no length, format or
                ' allowed-value check, unlike Calc_Q further down.
                Me.SetField(Me(dt760_023.FLAGColumn), value, dt760_023.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Held as a plain String column, so any formatting or parsing of its content is left to
        ''' the callers that set and read it.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_023.DatVarColumn), dt760_023.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_023.DatVarColumn), value, dt760_023.DatVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same String pattern as DatVar, and also without a format check, so the two values are
        ''' never checked against each other here.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_023.OraVarColumn), dt760_023.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_023.OraVarColumn), value, dt760_023.OraVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Another unchecked String column; its getter and setter share the single FlagEditColumn
        ''' lookup, so renaming the column in the table definition needs no change here.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_023.FlagEditColumn), dt760_023.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_023.FlagEditColumn), value, dt760_023.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each property resolves its column on every access, so the same row object always
        ''' reflects the current column definition.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(dt760_023.ChiavePadreColumn), dt760_023.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_023.ChiavePadreColumn), value, dt760_023.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The String setter passes the column name along with the value, so SetField can tell
        ''' which column it is storing.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_023.ChiaveCustomColumn), dt760_023.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_023.ChiaveCustomColumn), value, dt760_023.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last String column before the single numeric Int16 column and the Long
        ''' amount columns.
        ''' </summary>
        Public Property ForzaQuadro() As String
            Get
                Return Me.GetFieldString(Me(dt760_023.ForzaQuadroColumn), dt760_023.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_023.ForzaQuadroColumn), value, dt760_023.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the only Int16 column. Reads go through GetFieldShort, and writes are limited to
        ''' the values offered by its associated combo.
        ''' </summary>
        Public Property Calc_Q() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_023.Calc_QColumn), Me.dt760_023.Calc_QColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' The check is a substring test on the value's text. For example, 0 gives "0" and
                ' 1 gives "1", and both are found in "0|1". 2 gives "2" and -1 gives "-1", and
                ' neither is found, so they are rejected. No Int16 text contains the pipe, so only
                ' 0 and 1 pass.
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value opens a modal message box naming the value, the column and
                    ' the table, so setting this property can block on user interaction.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Q della tabella 760_023", value.ToString))
                    ' Leaving here skips SetField, so the previous cell value stays as it was, and
                    ' the caller gets no exception or return signal that the assignment was
                    ' ignored.
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_023.Calc_QColumn), value, Me.dt760_023.Calc_QColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' All amount properties are Long and share one shape: a default getter that passes False,
        ''' a setter with no range or sign check, and a read-only overload taking bolNegative.
        ''' Adding a new amount column means adding both the property and bridator overload, so callers
        ''' that pass the flag keep compiling.
        ''' </summary>
        Public Property Q1() As Long
            Get
                ' The parameterless getter always passes False as the third argument to
                ' GetFieldlong. Code that needs the other behaviour must call the indexed overload
                ' below.
                Return Me.GetFieldlong(Me(dt760_023.Q1Column), dt760_023.Q1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_023.Q1Column), value, dt760_023.Q1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload forwards the caller's flag to GetFieldlong unchanged and reads the same
        ''' column as Q1(). A value stored through the Q1 setter is therefore visible through both
        ''' forms. Only the helper's treatment of the flag differs.
        ''' </summary>
        Public ReadOnly Property Q1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.Q1Column), dt760_023.Q1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the Q1 pattern; the setter and both getters all resolve PlusvCafColumn, so they
        ''' cannot drift apart.
        ''' </summary>
        Public Property PlusvCaf() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.PlusvCafColumn), dt760_023.PlusvCafColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_023.PlusvCafColumn), value, dt760_023.PlusvCafColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, because VB cannot give a setter to an overload that differs from the writable
        ''' property only by its parameter; writes go through PlusvCaf().
        ''' </summary>
        Public ReadOnly Property PlusvCaf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.PlusvCafColumn), dt760_023.PlusvCafColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The TotPlusv value is read and written as stored. Nothing in this class derives it from
        ''' other columns or keeps it in step with them.
        ''' </summary>
        Public Property TotPlusv() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.TotPlusvColumn), dt760_023.TotPlusvColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_023.TotPlusvColumn), value, dt760_023.TotPlusvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPlusv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.TotPlusvColumn), dt760_023.TotPlusvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter accepts any Long, including negatives and zero, and stores it through
        ''' SetField without converting it.
        ''' </summary>
        Public Property ImpSosDov() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.ImpSosDovColumn), dt760_023.ImpSosDovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_023.ImpSosDovColumn), value, dt760_023.ImpSosDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosDov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.ImpSosDovColumn), dt760_023.ImpSosDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair of forms as the other amounts; CredImpr(False) returns the same result as
        ''' CredImpr.
        ''' </summary>
        Public Property CredImpr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.CredImprColumn), dt760_023.CredImprColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_023.CredImprColumn), value, dt760_023.CredImprColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredImpr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.CredImprColumn), dt760_023.CredImprColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Numeric Q6 column, unrelated in this code to the string-typed or Int16 columns despite
        ''' the similar naming of Q1 and Q9 fields.
        ''' </summary>
        Public Property Q6() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.Q6Column), dt760_023.Q6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_023.Q6Column), value, dt760_023.Q6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.Q6Column), dt760_023.Q6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Amount column with the standard Long getter, setter and flagged read-only overload.
        ''' </summary>
        Public Property ImpSosDeb_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.ImpSosDeb_IColumn), dt760_023.ImpSosDeb_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_023.ImpSosDeb_IColumn), value, dt760_023.ImpSosDeb_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosDeb_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.ImpSosDeb_IColumn), dt760_023.ImpSosDeb_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EccIres follows the same shape; any link between it and the other totals is kept by
        ''' callers, not by this row class.
        ''' </summary>
        Public Property EccIres() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.EccIresColumn), dt760_023.EccIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_023.EccIresColumn), value, dt760_023.EccIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.EccIresColumn), dt760_023.EccIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Standard Long amount column; reading with the flag set may return a different value only
        ''' if GetFieldlong treats the flag that way.
        ''' </summary>
        Public Property ImpSosVers() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.ImpSosVersColumn), dt760_023.ImpSosVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_023.ImpSosVersColumn), value, dt760_023.ImpSosVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosVers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.ImpSosVersColumn), dt760_023.ImpSosVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Start of the Q9 group of amount columns: Q9Plusv, Q9Min, Q9Impon, Q9Perd and
        ''' Q9PerdPiena. Each one is stored on its own, with no arithmetic between them in this
        ''' class.
        ''' </summary>
        Public Property Q9Plusv() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.Q9PlusvColumn), dt760_023.Q9PlusvColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_023.Q9PlusvColumn), value, dt760_023.Q9PlusvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q9Plusv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.Q9PlusvColumn), dt760_023.Q9PlusvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same shape as Q9Plusv; writing here leaves the other Q9 columns untouched.
        ''' </summary>
        Public Property Q9Min() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.Q9MinColumn), dt760_023.Q9MinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_023.Q9MinColumn), value, dt760_023.Q9MinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q9Min(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.Q9MinColumn), dt760_023.Q9MinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q9Impon is stored directly, not computed from Q9Plusv and Q9Min here.
        ''' </summary>
        Public Property Q9Impon() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.Q9ImponColumn), dt760_023.Q9ImponColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_023.Q9ImponColumn), value, dt760_023.Q9ImponColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q9Impon(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.Q9ImponColumn), dt760_023.Q9ImponColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored as given; a value read back through Q9Perd(True) passes through GetFieldlong with
        ''' the flag set.
        ''' </summary>
        Public Property Q9Perd() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.Q9PerdColumn), dt760_023.Q9PerdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_023.Q9PerdColumn), value, dt760_023.Q9PerdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q9Perd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.Q9PerdColumn), dt760_023.Q9PerdColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last amount column of the row. A new column added after it should keep both the writable
        ''' property and the read-only flagged overload.
        ''' </summary>
        Public Property Q9PerdPiena() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.Q9PerdPienaColumn), dt760_023.Q9PerdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_023.Q9PerdPienaColumn), value, dt760_023.Q9PerdPienaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q9PerdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_023.Q9PerdPienaColumn), dt760_023.Q9PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
