' Exposes each column of the row's dt760_034 table as a typed Long or Decimal property, so callers
' read and write cells without indexing or casting. Every column has a read/write property whose
' getter passes a fixed False to the base reader. Beside it sits a read-only overload that takes
' bolNegative and forwards the caller's flag to the same reader. Reads go through the inherited
' GetFieldlong or GetFieldDec and writes through SetField, each given the cell value from the
' DataRow indexer plus the column's name. The properties keep no state of their own; every access
' works on the underlying cell at the moment of the call.
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_034
Inherits DataSetBase


    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_034Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only overload with no setter: bolNegative is handed unchanged to GetFieldlong, so
        ''' whatever the flag does to the returned Long is decided entirely by that base method.
        ''' </summary>
        Public ReadOnly Property Q23E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) reads the cell through the standard DataRow indexer before
                ' GetFieldlong sees it, so the result reflects any value written earlier through
                ' the matching setter on this same row.
                Return GetFieldlong(Me(Me.dt760_034.Q23E_CompColumn), Me.dt760_034.Q23E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless getter hard-codes False for the flag, so reading Q23CE_Comp always
        ''' gives the same result as Q23CE_Comp(False); VB allows the two to share a name because
        ''' their parameter lists differ.
        ''' </summary>
        Public Property Q23CE_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q23CE_CompColumn), Me.dt760_034.Q23CE_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Both the current cell value and the column name are passed to SetField with the
                ' new Long, so the base method has the old and new values together when it stores
                ' the change.
                SetField(Me(Me.dt760_034.Q23CE_CompColumn), Value, Me.dt760_034.Q23CE_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Use this overload only when a read needs the flag set to True; with False it duplicates
        ''' the plain getter above, and it cannot be assigned to.
        ''' </summary>
        Public ReadOnly Property Q23CE_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q23CE_CompColumn), Me.dt760_034.Q23CE_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The I_ columns are separate cells from their unprefixed counterparts; writing
        ''' I_Q20E_Comp does not touch any other column, and nothing here keeps the pairs in step.
        ''' </summary>
        Public Property I_Q20E_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_Q20E_CompColumn), Me.dt760_034.I_Q20E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_034.I_Q20E_CompColumn), Value, Me.dt760_034.I_Q20E_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q20E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_Q20E_CompColumn), Me.dt760_034.I_Q20E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read/write pattern on I_Q23E_CompColumn; changing the column reference in only one
        ''' accessor of a pair would make the getter and the setter work on different cells.
        ''' </summary>
        Public Property I_Q23E_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_Q23E_CompColumn), Me.dt760_034.I_Q23E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_034.I_Q23E_CompColumn), Value, Me.dt760_034.I_Q23E_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q23E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_Q23E_CompColumn), Me.dt760_034.I_Q23E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Q23CE_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_Q23CE_CompColumn), Me.dt760_034.I_Q23CE_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_034.I_Q23CE_CompColumn), Value, Me.dt760_034.I_Q23CE_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q23CE_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_Q23CE_CompColumn), Me.dt760_034.I_Q23CE_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column is typed Decimal and read through GetFieldDec rather than GetFieldlong, so
        ''' fractional values survive the read; its I_ counterpart further down is typed Long.
        ''' </summary>
        Public Property DetraInvStartUp() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.DetraInvStartUpColumn), Me.dt760_034.DetraInvStartUpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal overload of SetField is chosen here because Value is Decimal;
                ' changing the property type changes which base overload VB binds to.
                SetField(Me(Me.dt760_034.DetraInvStartUpColumn), Value, Me.dt760_034.DetraInvStartUpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is forwarded to GetFieldDec exactly as the Long overloads forward it to
        ''' GetFieldlong, so both numeric types share one convention for bolNegative.
        ''' </summary>
        Public ReadOnly Property DetraInvStartUp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.DetraInvStartUpColumn), Me.dt760_034.DetraInvStartUpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Decimal pattern as DetraInvStartUp, but on IntUtiInvStartUpColumn, a separate cell.
        ''' </summary>
        Public Property IntUtiInvStartUp() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.IntUtiInvStartUpColumn), Me.dt760_034.IntUtiInvStartUpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_034.IntUtiInvStartUpColumn), Value, Me.dt760_034.IntUtiInvStartUpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IntUtiInvStartUp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.IntUtiInvStartUpColumn), Me.dt760_034.IntUtiInvStartUpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long counterpart of the Decimal DetraInvStartUp; the two are stored in separate columns,
        ''' so setting one leaves the other unchanged.
        ''' </summary>
        Public Property I_DetraInvStartUp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_DetraInvStartUpColumn), Me.dt760_034.I_DetraInvStartUpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_034.I_DetraInvStartUpColumn), Value, Me.dt760_034.I_DetraInvStartUpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_DetraInvStartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_DetraInvStartUpColumn), Me.dt760_034.I_DetraInvStartUpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long counterpart of IntUtiInvStartUp, read through GetFieldlong; like the other I_ pairs
        ''' it is independent of the unprefixed column.
        ''' </summary>
        Public Property I_IntUtiInvStartUp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_IntUtiInvStartUpColumn), Me.dt760_034.I_IntUtiInvStartUpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_034.I_IntUtiInvStartUpColumn), Value, Me.dt760_034.I_IntUtiInvStartUpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IntUtiInvStartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_IntUtiInvStartUpColumn), Me.dt760_034.I_IntUtiInvStartUpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column read and written like DetraInvStartUp; the parameterless getter again
        ''' fixes the flag at False.
        ''' </summary>
        Public Property ImpSosQ10() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosQ10Column), Me.dt760_034.ImpSosQ10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_034.ImpSosQ10Column), Value, Me.dt760_034.ImpSosQ10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQ10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.ImpSosQ10Column), Me.dt760_034.ImpSosQ10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other I_ properties in this class, I_ImpSosQ10 is Decimal, so it is read
        ''' through GetFieldDec and written with a Decimal value.
        ''' </summary>
        Public Property I_ImpSosQ10() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ10Column), Me.dt760_034.I_ImpSosQ10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Passing a Long literal still compiles here through widening to Decimal, but the
                ' value is stored through the Decimal path of SetField.
                SetField(Me(Me.dt760_034.I_ImpSosQ10Column), Value, Me.dt760_034.I_ImpSosQ10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.I_ImpSosQ10Column), Me.dt760_034.I_ImpSosQ10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column following the shared pattern; the getter and setter both resolve
        ''' M3S_CompColumn through the row's dt760_034 reference on every access.
        ''' </summary>
        Public Property M3S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.M3S_CompColumn), Me.dt760_034.M3S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_034.M3S_CompColumn), Value, Me.dt760_034.M3S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M3S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.M3S_CompColumn), Me.dt760_034.M3S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write Long on Q22S_Ris_CompColumn; its flagged overload below is the only way to
        ''' read it with the flag set to True.
        ''' </summary>
        Public Property Q22S_Ris_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q22S_Ris_CompColumn), Me.dt760_034.Q22S_Ris_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_034.Q22S_Ris_CompColumn), Value, Me.dt760_034.Q22S_Ris_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q22S_Ris_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.Q22S_Ris_CompColumn), Me.dt760_034.Q22S_Ris_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column with the same getter, setter and flagged-overload trio as the other _Comp
        ''' columns.
        ''' </summary>
        Public Property T2S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.T2S_CompColumn), Me.dt760_034.T2S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_034.T2S_CompColumn), Value, Me.dt760_034.T2S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T2S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.T2S_CompColumn), Me.dt760_034.T2S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Kept apart from M3S_Comp in its own column; code that updates both must set each
        ''' property explicitly.
        ''' </summary>
        Public Property I_M3S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_M3S_CompColumn), Me.dt760_034.I_M3S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_034.I_M3S_CompColumn), Value, Me.dt760_034.I_M3S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_M3S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_M3S_CompColumn), Me.dt760_034.I_M3S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_T7_Comp follows the Long pattern; nothing in this class ties it to any other column.
        ''' </summary>
        Public Property I_T7_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_T7_CompColumn), Me.dt760_034.I_T7_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_034.I_T7_CompColumn), Value, Me.dt760_034.I_T7_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_T7_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_T7_CompColumn), Me.dt760_034.I_T7_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long counterpart column of Q22S_Ris_Comp, reached through I_Q22S_Ris_CompColumn.
        ''' </summary>
        Public Property I_Q22S_Ris_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_Q22S_Ris_CompColumn), Me.dt760_034.I_Q22S_Ris_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_034.I_Q22S_Ris_CompColumn), Value, Me.dt760_034.I_Q22S_Ris_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q22S_Ris_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_Q22S_Ris_CompColumn), Me.dt760_034.I_Q22S_Ris_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long counterpart column of T2S_Comp; both accessors reference I_T2S_CompColumn and must
        ''' stay matched.
        ''' </summary>
        Public Property I_T2S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_T2S_CompColumn), Me.dt760_034.I_T2S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_034.I_T2S_CompColumn), Value, Me.dt760_034.I_T2S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_T2S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_034.I_T2S_CompColumn), Me.dt760_034.I_T2S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column using GetFieldDec and the Decimal SetField overload, so fractional values
        ''' are kept on both read and write.
        ''' </summary>
        Public Property SalIVAFE() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_034.SalIVAFEColumn), Me.dt760_034.SalIVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_034.SalIVAFEColumn), Value, Me.dt760_034.SalIVAFEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalIVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Last flagged overload: as everywhere above, the caller's bolNegative reaches the
                ' base reader unchanged, and there is no setter to pair with it.
                Return GetFieldDec(Me(Me.dt760_034.SalIVAFEColumn), Me.dt760_034.SalIVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
