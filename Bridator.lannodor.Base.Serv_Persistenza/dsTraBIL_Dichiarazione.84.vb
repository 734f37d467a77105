' Exposes the cells of one BIL_006 row in the dsTraBIL_Dichiarazione dataset as typed Long and
' String properties. Each getter reads the raw cell through the DataRow indexer Me(column) and
' passes it, with the column name, to GetFieldlong or GetFieldString from the base classes. Each
' setter passes the current cell, the new value and the column name to SetField. Long columns come
' in pairs: a read-write property that fixes bolNegative at False, and a read-only overload that
' takes bolNegative from the caller. Column objects and names all come from dtBIL_006, so every
' accessor depends on that member returning the column of this row's own table.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_006Row
        Inherits DataRowBase

#Region " Row - Campi di tipo long "
        ''' <summary>
        ''' Totale del Valore delle Partecipazioni a valore equ.
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public ReadOnly Property TotDettAV(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative goes straight to GetFieldlong, and this property adds no sign
                ' handling of bridator own.
                Return GetFieldlong(Me(Me.dtBIL_006.TotDettAVColumn), Me.dtBIL_006.TotDettAVColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Totale del Valore delle Partecipazioni a valore equ.
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property Q_TotDettAV() As Long
            Get
                ' Passing the literal False makes Q_TotDettAV and Q_TotDettAV(False) issue the
                ' same GetFieldlong call, so both return the same value for a given cell.
                Return GetFieldlong(Me(Me.dtBIL_006.Q_TotDettAVColumn), Me.dtBIL_006.Q_TotDettAVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me(column) is evaluated before SetField runs, so SetField receives the value
                ' currently in the cell alongside the new one. On a row in the Deleted state the
                ' DataRow indexer throws before SetField is reached.
                SetField(Me(Me.dtBIL_006.Q_TotDettAVColumn), Value, Me.dtBIL_006.Q_TotDettAVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Totale del Valore delle Partecipazioni a valore equ.
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public ReadOnly Property Q_TotDettAV(ByVal bolNegative As Boolean) As Long
            Get
                ' This read-only overload exists only for reading with a caller-chosen flag.
                ' Writes always go through the parameterless Q_TotDettAV, which takes no flag.
                Return GetFieldlong(Me(Me.dtBIL_006.Q_TotDettAVColumn), Me.dtBIL_006.Q_TotDettAVColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Row - Campi di tipo string "
        ''' <summary>
        ''' Denominazione della partecipazione
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property DettPN_Memo() As String
            Get
                ' String columns use GetFieldString, which takes no sign flag. Any handling of
                ' DBNull or empty cells is left to that base method and is not done here.
                Return GetFieldString(Me(Me.dtBIL_006.DettPN_MemoColumn), Me.dtBIL_006.DettPN_MemoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter passes the String unchanged, so a Nothing or empty Value reaches
                ' SetField as given.
                SetField(Me(Me.dtBIL_006.DettPN_MemoColumn), Value, Me.dtBIL_006.DettPN_MemoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Commento 
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property CommentoA() As String
            Get
                ' Same read path as DettPN_Memo. Only the column taken from dtBIL_006 differs.
                Return GetFieldString(Me(Me.dtBIL_006.CommentoAColumn), Me.dtBIL_006.CommentoAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_006.CommentoAColumn), Value, Me.dtBIL_006.CommentoAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike its neighbours, this property has no XML summary. It follows the same
        ''' GetFieldString/SetField pattern against IntroADispColumn.
        ''' </summary>
        Public Property IntroADisp() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_006.IntroADispColumn), Me.dtBIL_006.IntroADispColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_006.IntroADispColumn), Value, Me.dtBIL_006.IntroADispColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Nota specifica circa il comportamento da adottare circa i valori 
        ''' eventualmente inseriti in passato con le precedenti versioni del modello dichiarativo.
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property RicStorico() As String
            Get
                ' The value is read as plain text. This property does not interpret it against
                ' earlier declaration data.
                Return GetFieldString(Me(Me.dtBIL_006.RicStoricoColumn), Me.dtBIL_006.RicStoricoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_006.RicStoricoColumn), Value, Me.dtBIL_006.RicStoricoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Origine della Partecipazione
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property OrigineAI() As String
            Get
                ' OrigineAI and OrigineAII map to separate columns, so writing one never changes
                ' the other.
                Return GetFieldString(Me(Me.dtBIL_006.OrigineAIColumn), Me.dtBIL_006.OrigineAIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_006.OrigineAIColumn), Value, Me.dtBIL_006.OrigineAIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Possibilita di cessione della Partecipazione
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property PossibAI() As String
            Get
                ' PossibAI is stored as free text through GetFieldString, not as a Long code like
                ' QuotaAI.
                Return GetFieldString(Me(Me.dtBIL_006.PossibAIColumn), Me.dtBIL_006.PossibAIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_006.PossibAIColumn), Value, Me.dtBIL_006.PossibAIColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Row - Campi di tipo long "
        ''' <summary>
        ''' Each Long column from here to the end of the region follows the same pair: a read-write
        ''' property with bolNegative fixed at False, and a read-only overload with the same name.
        ''' </summary>
        Public Property QuotaAI() As Long
            Get
                ' With False passed, any sign handling that GetFieldlong applies for bolNegative
                ' is not requested here. Callers who need it must use QuotaAI(True).
                Return GetFieldlong(Me(Me.dtBIL_006.QuotaAIColumn), Me.dtBIL_006.QuotaAIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long Value is handed to SetField with no range or sign check in this
                ' property.
                SetField(Me(Me.dtBIL_006.QuotaAIColumn), Value, Me.dtBIL_006.QuotaAIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB tells this overload apart from the read-write QuotaAI by its Boolean parameter.
        ''' Omitting the argument therefore selects the read-write property, not this one.
        ''' </summary>
        Public ReadOnly Property QuotaAI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.QuotaAIColumn), Me.dtBIL_006.QuotaAIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RiepCopPerdAI and its I, II and III variants are four separate columns, and no property
        ''' here sums them. A total must be computed by the caller.
        ''' </summary>
        Public Property RiepCopPerdAI() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAIColumn), Me.dtBIL_006.RiepCopPerdAIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.RiepCopPerdAIColumn), Value, Me.dtBIL_006.RiepCopPerdAIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only because the flag affects only how GetFieldlong reads the cell. Assignment uses
        ''' the parameterless RiepCopPerdAI.
        ''' </summary>
        Public ReadOnly Property RiepCopPerdAI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAIColumn), Me.dtBIL_006.RiepCopPerdAIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair as RiepCopPerdAI, bound to RiepCopPerdIAIColumn.
        ''' </summary>
        Public Property RiepCopPerdIAI() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAIColumn), Me.dtBIL_006.RiepCopPerdIAIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.RiepCopPerdIAIColumn), Value, Me.dtBIL_006.RiepCopPerdIAIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepCopPerdIAI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAIColumn), Me.dtBIL_006.RiepCopPerdIAIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to RiepCopPerdIIAIColumn. Copying a neighbouring property must also change all
        ''' three column references, or reads and writes land on the wrong cell.
        ''' </summary>
        Public Property RiepCopPerdIIAI() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAIColumn), Me.dtBIL_006.RiepCopPerdIIAIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.RiepCopPerdIIAIColumn), Value, Me.dtBIL_006.RiepCopPerdIIAIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepCopPerdIIAI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAIColumn), Me.dtBIL_006.RiepCopPerdIIAIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter, the setter and the overload below all refer to RiepCopPerdIIIAIColumn. They
        ''' must stay on the same column so that a value written can be read back.
        ''' </summary>
        Public Property RiepCopPerdIIIAI() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAIColumn), Me.dtBIL_006.RiepCopPerdIIIAIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.RiepCopPerdIIIAIColumn), Value, Me.dtBIL_006.RiepCopPerdIIIAIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepCopPerdIIIAI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAIColumn), Me.dtBIL_006.RiepCopPerdIIIAIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RiepAltreAI and its I, II and III variants mirror the RiepCopPerd group, one column
        ''' each, with no cross-checks between them.
        ''' </summary>
        Public Property RiepAltreAI() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreAIColumn), Me.dtBIL_006.RiepAltreAIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.RiepAltreAIColumn), Value, Me.dtBIL_006.RiepAltreAIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepAltreAI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreAIColumn), Me.dtBIL_006.RiepAltreAIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column object and its ColumnName both come from RiepAltreIAIColumn, so the name
        ''' passed to GetFieldlong always matches the cell read.
        ''' </summary>
        Public Property RiepAltreIAI() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAIColumn), Me.dtBIL_006.RiepAltreIAIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.RiepAltreIAIColumn), Value, Me.dtBIL_006.RiepAltreIAIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepAltreIAI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAIColumn), Me.dtBIL_006.RiepAltreIAIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern, bound to RiepAltreIIAIColumn.
        ''' </summary>
        Public Property RiepAltreIIAI() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAIColumn), Me.dtBIL_006.RiepAltreIIAIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.RiepAltreIIAIColumn), Value, Me.dtBIL_006.RiepAltreIIAIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RiepAltreIIAI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAIColumn), Me.dtBIL_006.RiepAltreIIAIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writing through this setter leaves RiepAltreAI, RiepAltreIAI and RiepAltreIIAI
        ''' unchanged.
        ''' </summary>
        Public Property RiepAltreIIIAI() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAIColumn), Me.dtBIL_006.RiepAltreIIIAIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.RiepAltreIIIAIColumn), Value, Me.dtBIL_006.RiepAltreIIIAIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True or False is the only difference from the parameterless getter. For example,
        ''' RiepAltreIIIAI(False) makes exactly the same call as RiepAltreIIIAI.
        ''' </summary>
        Public ReadOnly Property RiepAltreIIIAI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAIColumn), Me.dtBIL_006.RiepAltreIIIAIColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Row - Campi di tipo string "
        ''' <summary>
        ''' The second origin/possibility/quota group repeats the first one for the AII columns. The
        ''' types match: String, String, then Long.
        ''' </summary>
        Public Property OrigineAII() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_006.OrigineAIIColumn), Me.dtBIL_006.OrigineAIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_006.OrigineAIIColumn), Value, Me.dtBIL_006.OrigineAIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Possibilita di cessione della Partecipazione
        ''' </summary>
        ''' <value></value>
        ''' <remarks></remarks>
        Public Property PossibAII() As String
            Get
                ' Reads PossibAIIColumn, not PossibAIColumn. The two summaries are identical, so
                ' the column name is what distinguishes them.
                Return GetFieldString(Me(Me.dtBIL_006.PossibAIIColumn), Me.dtBIL_006.PossibAIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtBIL_006.PossibAIIColumn), Value, Me.dtBIL_006.PossibAIIColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Row - Campi di tipo long "
        ''' <summary>
        ''' QuotaAII is independent of QuotaAI: each reads and writes its own column.
        ''' </summary>
        Public Property QuotaAII() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.QuotaAIIColumn), Me.dtBIL_006.QuotaAIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtBIL_006.QuotaAIIColumn), Value, Me.dtBIL_006.QuotaAIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other overloads, only reading is parameterised. A value written through
        ''' QuotaAII is read back here with the chosen flag.
        ''' </summary>
        Public ReadOnly Property QuotaAII(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.QuotaAIIColumn), Me.dtBIL_006.QuotaAIIColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

End Class
