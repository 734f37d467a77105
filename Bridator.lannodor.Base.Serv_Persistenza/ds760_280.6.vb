' Typed accessors for one row of a table reached through dt760_280, nested in the ds760_280 data
' set. Each property indexes the row with a column object from dt760_280 and hands the raw value
' plus that column's name to a typed helper inherited from DataRowBase: GetFieldlong,
' GetFieldString, GetFieldShort or GetFieldInt for reads, and SetField for writes. Most Long
' columns come as a pair: a read-write property that always passes False to GetFieldlong, and a
' read-only overload whose Boolean argument is passed through unchanged. The rows hold no state of
' their own; every value lives in the underlying DataRow columns.
Partial Public Class ds760_280
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_280Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Declared read-only with no setter beside it, so callers choose the flag passed to
        ''' GetFieldlong but cannot assign this column through this property.
        ''' </summary>
        Public ReadOnly Property F35_StudiC(ByVal bolNegative As Boolean) As Long
            Get
                ' The same column object supplies both the indexer key and ColumnName, so the
                ' value and the name given to the helper always refer to one column.
                Return GetFieldlong(Me(Me.dt760_280.F35_StudiCColumn), Me.dt760_280.F35_StudiCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless form fixes the flag to False, so SplitPayment and SplitPayment(False)
        ''' return the same result.
        ''' </summary>
        Public Property SplitPayment() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.SplitPaymentColumn), Me.dt760_280.SplitPaymentColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes go through SetField rather than assigning Me(column) directly, so
                ' whatever handling SetField applies is shared by every setter in this class.
                SetField(Me(Me.dt760_280.SplitPaymentColumn), value, Me.dt760_280.SplitPaymentColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload or the parameterless one by argument count; because this one has
        ''' no setter, assignments must use the parameterless SplitPayment.
        ''' </summary>
        Public ReadOnly Property SplitPayment(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.SplitPaymentColumn), Me.dt760_280.SplitPaymentColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IntCanoniImm_Tot and IntCanoniImm_Ded are separate columns; neither getter derives its
        ''' value from the other, so keeping them consistent is up to the caller.
        ''' </summary>
        Public Property IntCanoniImm_Tot() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.IntCanoniImm_TotColumn), Me.dt760_280.IntCanoniImm_TotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_280.IntCanoniImm_TotColumn), value, Me.dt760_280.IntCanoniImm_TotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes the caller's flag to GetFieldlong, for example IntCanoniImm_Tot(True) in place of
        ''' the fixed False of the parameterless form.
        ''' </summary>
        Public ReadOnly Property IntCanoniImm_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.IntCanoniImm_TotColumn), Me.dt760_280.IntCanoniImm_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern as the Imm properties above, but bound to the Mat columns; mixing up
        ''' the column objects would silently read or write the wrong field.
        ''' </summary>
        Public Property IntCanoniMat_Tot() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.IntCanoniMat_TotColumn), Me.dt760_280.IntCanoniMat_TotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_280.IntCanoniMat_TotColumn), value, Me.dt760_280.IntCanoniMat_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IntCanoniMat_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.IntCanoniMat_TotColumn), Me.dt760_280.IntCanoniMat_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntCanoniImm_Ded() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.IntCanoniImm_DedColumn), Me.dt760_280.IntCanoniImm_DedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_280.IntCanoniImm_DedColumn), value, Me.dt760_280.IntCanoniImm_DedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IntCanoniImm_Ded(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.IntCanoniImm_DedColumn), Me.dt760_280.IntCanoniImm_DedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IntCanoniMat_Ded reads and writes only its own column; setting IntCanoniMat_Tot does not
        ''' change it.
        ''' </summary>
        Public Property IntCanoniMat_Ded() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.IntCanoniMat_DedColumn), Me.dt760_280.IntCanoniMat_DedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_280.IntCanoniMat_DedColumn), value, Me.dt760_280.IntCanoniMat_DedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IntCanoniMat_Ded(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.IntCanoniMat_DedColumn), Me.dt760_280.IntCanoniMat_DedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotCompPosNeg is a stored column, not a sum computed here; changing CompPosZ901 through
        ''' CompPosZ904 does not update it.
        ''' </summary>
        Public Property TotCompPosNeg() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.TotCompPosNegColumn), Me.dt760_280.TotCompPosNegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_280.TotCompPosNegColumn), value, Me.dt760_280.TotCompPosNegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCompPosNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.TotCompPosNegColumn), Me.dt760_280.TotCompPosNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A String column read with GetFieldString, which takes no flag, so there is no Boolean
        ''' overload.
        ''' </summary>
        Public Property FlagCassa() As String
            Get
                Return GetFieldString(Me(Me.dt760_280.FlagCassaColumn), Me.dt760_280.FlagCassaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_280.FlagCassaColumn), value, Me.dt760_280.FlagCassaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompPosZ901 to CompPosZ904 are four parallel columns with identical accessor pairs;
        ''' adding another needs its column in dt760_280 plus both properties.
        ''' </summary>
        Public Property CompPosZ901() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.CompPosZ901Column), Me.dt760_280.CompPosZ901Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_280.CompPosZ901Column), value, Me.dt760_280.CompPosZ901Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPosZ901(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same column as the parameterless CompPosZ901, differing only in the
                ' flag given to GetFieldlong.
                Return GetFieldlong(Me(Me.dt760_280.CompPosZ901Column), Me.dt760_280.CompPosZ901Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompPosZ902() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.CompPosZ902Column), Me.dt760_280.CompPosZ902Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_280.CompPosZ902Column), value, Me.dt760_280.CompPosZ902Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPosZ902(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.CompPosZ902Column), Me.dt760_280.CompPosZ902Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompPosZ903() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.CompPosZ903Column), Me.dt760_280.CompPosZ903Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_280.CompPosZ903Column), value, Me.dt760_280.CompPosZ903Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPosZ903(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.CompPosZ903Column), Me.dt760_280.CompPosZ903Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The last of the four parallel CompPosZ90x accessors, with the same read-write and
        ''' flagged read-only pair.
        ''' </summary>
        Public Property CompPosZ904() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.CompPosZ904Column), Me.dt760_280.CompPosZ904Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_280.CompPosZ904Column), value, Me.dt760_280.CompPosZ904Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPosZ904(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_280.CompPosZ904Column), Me.dt760_280.CompPosZ904Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns use GetFieldShort, whose call takes no flag, so this property has no
        ''' bolNegative overload.
        ''' </summary>
        Public Property AltriCompNegDaRed_F() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_280.AltriCompNegDaRed_FColumn), Me.dt760_280.AltriCompNegDaRed_FColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_280.AltriCompNegDaRed_FColumn), value, Me.dt760_280.AltriCompNegDaRed_FColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Short pattern as AltriCompNegDaRed_F; the getter and setter both address
        ''' Maggiorazioni_FlagColumn.
        ''' </summary>
        Public Property Maggiorazioni_Flag() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_280.Maggiorazioni_FlagColumn), Me.dt760_280.Maggiorazioni_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_280.Maggiorazioni_FlagColumn), value, Me.dt760_280.Maggiorazioni_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A String column read through GetFieldString and written through SetField like the other
        ''' setters.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt760_280.Sys_NumArcColumn), Me.dt760_280.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_280.Sys_NumArcColumn), value, Me.dt760_280.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' An Integer column read with GetFieldInt; the setter writes whatever value it receives,
        ''' with no check in this class.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_280.Sys_IdentityColumn), Me.dt760_280.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(Me.dt760_280.Sys_IdentityColumn), value, Me.dt760_280.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic follows the same Integer pattern, reading with GetFieldInt and writing
        ''' through SetField.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_280.Sys_NumDicColumn), Me.dt760_280.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(Me.dt760_280.Sys_NumDicColumn), value, Me.dt760_280.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
