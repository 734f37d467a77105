' Exposes the cells of one row of the ds760_178 data set as typed Long and String properties,
' declared as part of the partial row class _760_178Row. Each getter reads the raw cell through
' the row's column indexer and hands it, with the column's name, to GetFieldlong or GetFieldString
' inherited from DataRowBase. Each setter hands the current cell, the new value and the column
' name to SetField. Every Long field except S184ReddEsRH_Z comes as a pair: a read/write property
' that passes False as the flag, and a read-only overload that forwards the caller's bolNegative
' unchanged. The properties keep no state of their own beyond the row's cells.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_178Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Only the flagged read-only form is declared for this field here, so a caller must always
        ''' pass bolNegative, and this property offers no way to write the cell.
        ''' </summary>
        Public ReadOnly Property S184ReddEsRH_Z(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) fetches the raw cell value, and the column's own ColumnName is passed
                ' with it, so the name given to the helper cannot drift from the table's
                ' definition. GetFieldlong decides how the raw value and the flag become the Long
                ' result.
                Return GetFieldlong(Me(Me.dt760_178.S184ReddEsRH_ZColumn), Me.dt760_178.S184ReddEsRH_ZColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless form is the one used for assignment; VB resolves to it whenever no
        ''' argument is supplied, as in row.S184ReddEsFruito_Z = 5.
        ''' </summary>
        Public Property S184ReddEsFruito_Z() As Long
            Get
                ' The fixed False here is the only difference from the flagged overload below,
                ' which does the same read with a flag chosen by the caller.
                Return GetFieldlong(Me(Me.dt760_178.S184ReddEsFruito_ZColumn), Me.dt760_178.S184ReddEsFruito_ZColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The existing cell is passed first, then the new Long, then the column name. How
                ' the value is stored or converted is left to SetField.
                SetField(Me(Me.dt760_178.S184ReddEsFruito_ZColumn), Value, Me.dt760_178.S184ReddEsFruito_ZColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This shares bridator name with the read/write property, and VB picks it only when an argument
        ''' is given. S184ReddEsFruito_Z(False) and S184ReddEsFruito_Z read the same cell through
        ''' the same helper with the same flag.
        ''' </summary>
        Public ReadOnly Property S184ReddEsFruito_Z(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes to GetFieldlong untouched; no default is applied here.
                Return GetFieldlong(Me(Me.dt760_178.S184ReddEsFruito_ZColumn), Me.dt760_178.S184ReddEsFruito_ZColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A read/write Long over the S184TotAgev_Z column, built on the same get/set pattern as
        ''' the other paired fields.
        ''' </summary>
        Public Property S184TotAgev_Z() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S184TotAgev_ZColumn), Me.dt760_178.S184TotAgev_ZColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S184TotAgev_ZColumn), Value, Me.dt760_178.S184TotAgev_ZColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading S184TotAgev_Z(False) performs exactly the same helper call as the parameterless
        ''' getter above, because both pass False.
        ''' </summary>
        Public ReadOnly Property S184TotAgev_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S184TotAgev_ZColumn), Me.dt760_178.S184TotAgev_ZColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A read/write accessor for the S184PerdRF_Z column. The getter fixes the flag to False,
        ''' and the setter goes through SetField like every other setter in this class.
        ''' </summary>
        Public Property S184PerdRF_Z() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S184PerdRF_ZColumn), Me.dt760_178.S184PerdRF_ZColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S184PerdRF_ZColumn), Value, Me.dt760_178.S184PerdRF_ZColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A flagged read of the same cell; passing True or False here only changes the flag
        ''' argument given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S184PerdRF_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S184PerdRF_ZColumn), Me.dt760_178.S184PerdRF_ZColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A paired accessor for S184PerdRG_Z. Changing its column binding means editing all three
        ''' column references in both overloads together.
        ''' </summary>
        Public Property S184PerdRG_Z() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S184PerdRG_ZColumn), Me.dt760_178.S184PerdRG_ZColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S184PerdRG_ZColumn), Value, Me.dt760_178.S184PerdRG_ZColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same S184PerdRG_Z cell as above, with the flag supplied by the caller.
        ''' </summary>
        Public ReadOnly Property S184PerdRG_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S184PerdRG_ZColumn), Me.dt760_178.S184PerdRG_ZColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same read/write pattern for the S184PerdRHOrd_Z column.
        ''' </summary>
        Public Property S184PerdRHOrd_Z() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S184PerdRHOrd_ZColumn), Me.dt760_178.S184PerdRHOrd_ZColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S184PerdRHOrd_ZColumn), Value, Me.dt760_178.S184PerdRHOrd_ZColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of S184PerdRHOrd_Z; with False it matches the parameterless getter.
        ''' </summary>
        Public ReadOnly Property S184PerdRHOrd_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S184PerdRHOrd_ZColumn), Me.dt760_178.S184PerdRHOrd_ZColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S251c1 to S251c5 form a run of five paired Long accessors, each bound to its own column.
        ''' Apart from the column they use, they are identical.
        ''' </summary>
        Public Property S251c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S251c1Column), Me.dt760_178.S251c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S251c1Column), Value, Me.dt760_178.S251c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload resolution picks this form only when a Boolean argument is present. For
        ''' example, S251c1(True) lands here, while plain S251c1 uses the getter above.
        ''' </summary>
        Public ReadOnly Property S251c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S251c1Column), Me.dt760_178.S251c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second member of the S251 group; it reads and writes the S251c2 column only.
        ''' </summary>
        Public Property S251c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S251c2Column), Me.dt760_178.S251c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S251c2Column), Value, Me.dt760_178.S251c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S251c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S251c2Column), Me.dt760_178.S251c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third member of the S251 group, bound to S251c3Column.
        ''' </summary>
        Public Property S251c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S251c3Column), Me.dt760_178.S251c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S251c3Column), Value, Me.dt760_178.S251c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S251c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S251c3Column), Me.dt760_178.S251c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fourth member of the S251 group, bound to S251c4Column.
        ''' </summary>
        Public Property S251c4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S251c4Column), Me.dt760_178.S251c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S251c4Column), Value, Me.dt760_178.S251c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S251c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S251c4Column), Me.dt760_178.S251c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last member of the S251 group, bound to S251c5Column.
        ''' </summary>
        Public Property S251c5() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S251c5Column), Me.dt760_178.S251c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S251c5Column), Value, Me.dt760_178.S251c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S251c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S251c5Column), Me.dt760_178.S251c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S252c1 and S252c2 are paired Long accessors that follow the same read/write and
        ''' flagged-read pattern.
        ''' </summary>
        Public Property S252c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S252c1Column), Me.dt760_178.S252c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S252c1Column), Value, Me.dt760_178.S252c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S252c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S252c1Column), Me.dt760_178.S252c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second S252 accessor. Its getter and setter both refer to S252c2Column, so a copy-paste
        ''' edit must update each reference.
        ''' </summary>
        Public Property S252c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S252c2Column), Me.dt760_178.S252c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S252c2Column), Value, Me.dt760_178.S252c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S252c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S252c2Column), Me.dt760_178.S252c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S253c1 to S253c3 are three more paired Long accessors, each with a fixed-False getter
        ''' and a SetField setter.
        ''' </summary>
        Public Property S253c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S253c1Column), Me.dt760_178.S253c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S253c1Column), Value, Me.dt760_178.S253c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S253c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S253c1Column), Me.dt760_178.S253c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired accessor for the S253c2 column.
        ''' </summary>
        Public Property S253c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S253c2Column), Me.dt760_178.S253c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S253c2Column), Value, Me.dt760_178.S253c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S253c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S253c2Column), Me.dt760_178.S253c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired accessor for the S253c3 column.
        ''' </summary>
        Public Property S253c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S253c3Column), Me.dt760_178.S253c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S253c3Column), Value, Me.dt760_178.S253c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S253c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S253c3Column), Me.dt760_178.S253c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Filler03 is handled exactly like the numbered fields: it is read through GetFieldlong
        ''' and written through SetField as a Long.
        ''' </summary>
        Public Property Filler03() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.Filler03Column), Me.dt760_178.Filler03Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.Filler03Column), Value, Me.dt760_178.Filler03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the Filler03 cell, forwarding bolNegative as given.
        ''' </summary>
        Public ReadOnly Property Filler03(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.Filler03Column), Me.dt760_178.Filler03Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S254c1 and S254c2 are the last paired Long accessors in the class.
        ''' </summary>
        Public Property S254c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S254c1Column), Me.dt760_178.S254c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S254c1Column), Value, Me.dt760_178.S254c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S254c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S254c1Column), Me.dt760_178.S254c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The read/write form for S254c2; its flagged overload follows.
        ''' </summary>
        Public Property S254c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S254c2Column), Me.dt760_178.S254c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_178.S254c2Column), Value, Me.dt760_178.S254c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S254c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S254c2Column), Me.dt760_178.S254c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S269 is the only String field here. It has no flagged overload, and its getter takes no
        ''' flag at all.
        ''' </summary>
        Public Property S269() As String
            Get
                ' GetFieldString receives only the raw cell and the column name. What it returns
                ' for a null or empty cell depends on that helper.
                Return GetFieldString(Me(Me.dt760_178.S269Column), Me.dt760_178.S269Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The same SetField call used by the Long setters is used here, with a String
                ' value instead.
                SetField(Me(Me.dt760_178.S269Column), Value, Me.dt760_178.S269Column.ColumnName)
            End Set
        End Property

    End Class

End Class
