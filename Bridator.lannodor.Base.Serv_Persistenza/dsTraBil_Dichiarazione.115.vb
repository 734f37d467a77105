' Adds typed properties to the nested _BIL_006Row class, each mapping one column of the dtBIL_006
' table to a .NET type. Every getter reads its cell through Me(column) and passes it, with the
' column's name, to a base-class helper picked by type: GetFieldShort for Int16, GetFieldString
' for String and GetFieldlong for Long. Every setter passes the same cell, the new value and the
' name to SetField. Each Long column also has a read-only overload taking bolNegative, which
' changes only the third argument to GetFieldlong. No property touches any column but its own, so
' this code imposes no order of calls.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Int16 column read through GetFieldShort, which takes only the cell and the name, so
        ''' there is no sign flag here, unlike the Long properties further down. The setter forwards
        ''' the Int16 to SetField exactly as given.
        ''' </summary>
        Public Property EscludiDOltre5() As Int16
            Get
                ' Each accessor passes the base helper both the cell value and the column name,
                ' and bridator setter repeats the pair. When adding or copying a property, keep the
                ' getter's value, bridator name and the setter on the same column. Nothing here checks
                ' that they match.
                Return Me.GetFieldShort(Me(Me.dtBIL_006.EscludiDOltre5Column), Me.dtBIL_006.EscludiDOltre5Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dtBIL_006.EscludiDOltre5Column), Value, Me.dtBIL_006.EscludiDOltre5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of the seven String columns, BloccaPN through BloccaE, all read through
        ''' GetFieldString. Nothing here tests for DBNull, so what callers see for an empty or null
        ''' cell is whatever that helper returns.
        ''' </summary>
        Public Property BloccaPN() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.BloccaPNColumn), Me.dtBIL_006.BloccaPNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.BloccaPNColumn), Value, Me.dtBIL_006.BloccaPNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' BloccaPNAVII has its own column even though its name starts like BloccaPN. Assigning one
        ''' of them never changes the other.
        ''' </summary>
        Public Property BloccaPNAVII() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.BloccaPNAVIIColumn), Me.dtBIL_006.BloccaPNAVIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.BloccaPNAVIIColumn), Value, Me.dtBIL_006.BloccaPNAVIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' BloccaB and BloccaC below are two independent String columns with the same getter and
        ''' setter shape. Neither property reads the other's value.
        ''' </summary>
        Public Property BloccaB() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.BloccaBColumn), Me.dtBIL_006.BloccaBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.BloccaBColumn), Value, Me.dtBIL_006.BloccaBColumn.ColumnName)
            End Set
        End Property

        Public Property BloccaC() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.BloccaCColumn), Me.dtBIL_006.BloccaCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.BloccaCColumn), Value, Me.dtBIL_006.BloccaCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same String pattern on its own column. No value is derived from the other Blocca
        ''' columns.
        ''' </summary>
        Public Property BloccaDebAss() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.BloccaDebAssColumn), Me.dtBIL_006.BloccaDebAssColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.BloccaDebAssColumn), Value, Me.dtBIL_006.BloccaDebAssColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column read and written as is. The helper gets the column name only as an
        ''' argument next to the cell value.
        ''' </summary>
        Public Property BloccaFinSoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.BloccaFinSocColumn), Me.dtBIL_006.BloccaFinSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.BloccaFinSocColumn), Value, Me.dtBIL_006.BloccaFinSocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last String column of the row. From here on, the properties are Long or Int16.
        ''' </summary>
        Public Property BloccaE() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.BloccaEColumn), Me.dtBIL_006.BloccaEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_006.BloccaEColumn), Value, Me.dtBIL_006.BloccaEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter fixes bolNegative at False, so Q_AIXCop and Q_AIXCop(False) go through an
        ''' identical GetFieldlong call on the same cell. Only Q_AIXCop(True) can differ.
        ''' </summary>
        Public Property Q_AIXCop() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AIXCopColumn), Me.dtBIL_006.Q_AIXCopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long goes to SetField with no flag on the write path. Reading Q_AIXCop(True)
                ' and assigning the result to Q_AIXCop stores what GetFieldlong returned for True,
                ' which need not be the value that was in the cell.
                Me.SetField(Me(Me.dtBIL_006.Q_AIXCopColumn), Value, Me.dtBIL_006.Q_AIXCopColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload on the same column as Q_AIXCop(). Bridator only difference is that the
        ''' caller's bolNegative goes to GetFieldlong instead of the fixed False. It has no setter,
        ''' so writes always go through the parameterless property. Every AIXCop*, AVIII_Utili and
        ''' AVIII_Perdite pair below follows this pattern.
        ''' </summary>
        Public ReadOnly Property Q_AIXCop(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AIXCopColumn), Me.dtBIL_006.Q_AIXCopColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column with the same fixed-False getter as Q_AIXCop. The setter passes the value
        ''' unchanged.
        ''' </summary>
        Public Property AIXCopAttr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXCopAttrColumn), Me.dtBIL_006.AIXCopAttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.AIXCopAttrColumn), Value, Me.dtBIL_006.AIXCopAttrColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' In VB, AIXCopAttr with no argument binds to the read-write property and AIXCopAttr(True)
        ''' binds to this one. Assigning to AIXCopAttr(True) does not compile, because this overload
        ''' is ReadOnly.
        ''' </summary>
        Public ReadOnly Property AIXCopAttr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXCopAttrColumn), Me.dtBIL_006.AIXCopAttrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Separate column from AIXCopAttr. Nothing here sums the AIXCop columns or checks them
        ''' against each other.
        ''' </summary>
        Public Property AIXCopAltreDest() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXCopAltreDestColumn), Me.dtBIL_006.AIXCopAltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.AIXCopAltreDestColumn), Value, Me.dtBIL_006.AIXCopAltreDestColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same column as the property above; only the flag reaching GetFieldlong changes.
        ''' </summary>
        Public ReadOnly Property AIXCopAltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXCopAltreDestColumn), Me.dtBIL_006.AIXCopAltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AIXCopIncre and AIXCopDecre are stored in two columns. Setting one leaves the other as
        ''' it was, and nothing here offsets one against the other.
        ''' </summary>
        Public Property AIXCopIncre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXCopIncreColumn), Me.dtBIL_006.AIXCopIncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.AIXCopIncreColumn), Value, Me.dtBIL_006.AIXCopIncreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag overload, so writes still go through the parameterless AIXCopIncre.
        ''' </summary>
        Public ReadOnly Property AIXCopIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXCopIncreColumn), Me.dtBIL_006.AIXCopIncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decrement column with the same fixed-False getter and pass-through setter as the
        ''' increment column above.
        ''' </summary>
        Public Property AIXCopDecre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXCopDecreColumn), Me.dtBIL_006.AIXCopDecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.AIXCopDecreColumn), Value, Me.dtBIL_006.AIXCopDecreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes the caller's bolNegative for the AIXCopDecre column. With False, it matches the
        ''' parameterless getter.
        ''' </summary>
        Public ReadOnly Property AIXCopDecre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXCopDecreColumn), Me.dtBIL_006.AIXCopDecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column with the same getter and setter shape as the other AIXCop columns.
        ''' </summary>
        Public Property AIXCopRicla() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXCopRiclaColumn), Me.dtBIL_006.AIXCopRiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.AIXCopRiclaColumn), Value, Me.dtBIL_006.AIXCopRiclaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag overload for AIXCopRicla. Assignments must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property AIXCopRicla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXCopRiclaColumn), Me.dtBIL_006.AIXCopRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AVIII_Utili and AVIII_Perdite are kept in two separate columns, each with bridator own getter
        ''' pair. Reading one, with either flag, never touches the other's value.
        ''' </summary>
        Public Property AVIII_Utili() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIII_UtiliColumn), Me.dtBIL_006.AVIII_UtiliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes only the AVIII_Utili column. Storing a value here leaves AVIII_Perdite
                ' unchanged, including when it is zero.
                Me.SetField(Me(Me.dtBIL_006.AVIII_UtiliColumn), Value, Me.dtBIL_006.AVIII_UtiliColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for AVIII_Utili. Because its column differs, its result never depends on
        ''' what is in the AVIII_Perdite cell.
        ''' </summary>
        Public ReadOnly Property AVIII_Utili(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIII_UtiliColumn), Me.dtBIL_006.AVIII_UtiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AVIII_Perdite() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIII_PerditeColumn), Me.dtBIL_006.AVIII_PerditeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Pass-through setter for AVIII_Perdite, which takes the Long as given, with no
                ' sign handling on write.
                Me.SetField(Me(Me.dtBIL_006.AVIII_PerditeColumn), Value, Me.dtBIL_006.AVIII_PerditeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AVIII_Perdite(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIII_PerditeColumn), Me.dtBIL_006.AVIII_PerditeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EntroD_Flag and OltreD_Flag below are two independent Int16 columns. Nothing here makes
        ''' them exclusive, so both can be set at once.
        ''' </summary>
        Public Property EntroD_Flag() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_006.EntroD_FlagColumn), Me.dtBIL_006.EntroD_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dtBIL_006.EntroD_FlagColumn), Value, Me.dtBIL_006.EntroD_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting OltreD_Flag does not clear or change EntroD_Flag.
        ''' </summary>
        Public Property OltreD_Flag() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_006.OltreD_FlagColumn), Me.dtBIL_006.OltreD_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dtBIL_006.OltreD_FlagColumn), Value, Me.dtBIL_006.OltreD_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same separate-column arrangement for the Abb variants. Each flag is read and written on
        ''' bridator own.
        ''' </summary>
        Public Property EntroDAbb_Flag() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_006.EntroDAbb_FlagColumn), Me.dtBIL_006.EntroDAbb_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dtBIL_006.EntroDAbb_FlagColumn), Value, Me.dtBIL_006.EntroDAbb_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property OltreDAbb_Flag() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_006.OltreDAbb_FlagColumn), Me.dtBIL_006.OltreDAbb_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dtBIL_006.OltreDAbb_FlagColumn), Value, Me.dtBIL_006.OltreDAbb_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' D_Flag has its own column and is not computed from EntroD_Flag or OltreD_Flag. A caller
        ''' has to set it explicitly.
        ''' </summary>
        Public Property D_Flag() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_006.D_FlagColumn), Me.dtBIL_006.D_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dtBIL_006.D_FlagColumn), Value, Me.dtBIL_006.D_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 flag read through GetFieldShort. It has no bolNegative overload and no link to the
        ''' Long AIXCop columns, so writing it never changes them.
        ''' </summary>
        Public Property AIXEse_Flag() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_006.AIXEse_FlagColumn), Me.dtBIL_006.AIXEse_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dtBIL_006.AIXEse_FlagColumn), Value, Me.dtBIL_006.AIXEse_FlagColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
