' Gives typed get and set access to the columns of one row of the dt760_072 table, so callers work
' with Long, Short and String values instead of raw cell objects. Every accessor takes the same
' path: it fetches the raw cell through the row's indexer using the table's column object, then
' hands that cell and the same column's name to a helper inherited from DataRowBase. Writes go
' through SetField(Of T) in the same way. Each Long column also has a read-only overload that
' forwards a bolNegative flag to GetFieldLong, while its parameterless getter always passes False.
' No state is kept beyond the row itself, and the calls need no particular order.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase

    Partial Public Class _760_072Row
        Inherits DataRowBase

#Region " VarAumVal61 "
        ''' <summary>
        ''' Parameterless form of the amount. It reads with bolNegative fixed to False, so it
        ''' returns the same as VarAumVal61(False) below.
        ''' </summary>
        Public Property VarAumVal61() As Long
            Get
                Return GetFieldLong(Me(Me.dt760_072.VarAumVal61Column), Me.dt760_072.VarAumVal61Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Passes the cell, the new value and the column name to SetField(Of Long). The
                ' name comes from the same column object that locates the cell, so the two always
                ' refer to the same column.
                SetField(Of Long)(Me(Me.dt760_072.VarAumVal61Column), Value, Me.dt760_072.VarAumVal61Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload lets the caller choose the bolNegative flag for the read. It is ReadOnly,
        ''' so every write to this column goes through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property VarAumVal61(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt760_072.VarAumVal61Column), Me.dt760_072.VarAumVal61Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " AltroEsenteC5 "
        Public Property AltroEsenteC5() As Long
            Get
                ' Same read path as VarAumVal61, with bolNegative False. Only the column object
                ' differs.
                Return GetFieldLong(Me(Me.dt760_072.AltroEsenteC5Column), Me.dt760_072.AltroEsenteC5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_072.AltroEsenteC5Column), Value, Me.dt760_072.AltroEsenteC5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking read for AltroEsenteC5. Passing False gives the same result as the
        ''' parameterless getter.
        ''' </summary>
        Public ReadOnly Property AltroEsenteC5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt760_072.AltroEsenteC5Column), Me.dt760_072.AltroEsenteC5Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " C9AttAgri_ENC "
        Public Property C9AttAgri_ENC() As Long
            Get
                ' Default read of C9AttAgri_ENC. The cell and its column name go to GetFieldLong
                ' with bolNegative False.
                Return GetFieldLong(Me(Me.dt760_072.C9AttAgri_ENCColumn), Me.dt760_072.C9AttAgri_ENCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_072.C9AttAgri_ENCColumn), Value, Me.dt760_072.C9AttAgri_ENCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the only accessor for C9AttAgri_ENC that forwards a caller-chosen bolNegative
        ''' value.
        ''' </summary>
        Public ReadOnly Property C9AttAgri_ENC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt760_072.C9AttAgri_ENCColumn), Me.dt760_072.C9AttAgri_ENCColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " NumGGCom99 "
        Public Property NumGGCom99() As Short
            Get
                ' Short columns are read through GetFieldShort, which takes only the cell and the
                ' column name. Unlike the Long amounts, there is no bolNegative variant for this
                ' column.
                Return GetFieldShort(Me(Me.dt760_072.NumGGCom99Column), Me.dt760_072.NumGGCom99Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The generic type argument is Short, which matches the property type, so the
                ' value reaches SetField without widening.
                SetField(Of Short)(Me(Me.dt760_072.NumGGCom99Column), Value, Me.dt760_072.NumGGCom99Column.ColumnName)
            End Set
        End Property
#End Region

#Region " FlagDedArt66c5 "
        Public Property FlagDedArt66c5() As Short
            Get
                ' FlagDedArt66c5 is stored as a Short rather than a Boolean. Whatever values it
                ' holds pass through GetFieldShort and SetField(Of Short) unchanged by this class.
                Return GetFieldShort(Me(Me.dt760_072.FlagDedArt66c5Column), Me.dt760_072.FlagDedArt66c5Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Of Short)(Me(Me.dt760_072.FlagDedArt66c5Column), Value, Me.dt760_072.FlagDedArt66c5Column.ColumnName)
            End Set
        End Property
#End Region

#Region " DedForfAut "
        ''' <summary>
        ''' DedForfAut follows the Long pattern: a default read with False, plus a read-only
        ''' overload further down.
        ''' </summary>
        Public Property DedForfAut() As Long
            Get
                Return GetFieldLong(Me(Me.dt760_072.DedForfAutColumn), Me.dt760_072.DedForfAutColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write uses the DedForfAut column for both the cell and the name argument.
                ' Copying this block for a new column needs both references changed together.
                SetField(Of Long)(Me(Me.dt760_072.DedForfAutColumn), Value, Me.dt760_072.DedForfAutColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedForfAut(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards the caller's bolNegative to GetFieldLong for DedForfAut. Any handling
                ' of that flag lives in the base helper, not here.
                Return GetFieldLong(Me(Me.dt760_072.DedForfAutColumn), Me.dt760_072.DedForfAutColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " NumGGIta99 "
        Public Property NumGGIta99() As Short
            Get
                ' Short read of NumGGIta99. Like the other Short columns, it has no flag overload.
                Return GetFieldShort(Me(Me.dt760_072.NumGGIta99Column), Me.dt760_072.NumGGIta99Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Of Short)(Me(Me.dt760_072.NumGGIta99Column), Value, Me.dt760_072.NumGGIta99Column.ColumnName)
            End Set
        End Property
#End Region

#Region " FlagDedRegione "
        Public Property FlagDedRegione() As Short
            Get
                ' FlagDedRegione is a Short column read and written with the same pattern as
                ' FlagDedArt66c5.
                Return GetFieldShort(Me(Me.dt760_072.FlagDedRegioneColumn), Me.dt760_072.FlagDedRegioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Of Short)(Me(Me.dt760_072.FlagDedRegioneColumn), Value, Me.dt760_072.FlagDedRegioneColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " DedAutoRegione "
        Public Property DedAutoRegione() As Long
            Get
                ' Default read of DedAutoRegione, with bolNegative False.
                Return GetFieldLong(Me(Me.dt760_072.DedAutoRegioneColumn), Me.dt760_072.DedAutoRegioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_072.DedAutoRegioneColumn), Value, Me.dt760_072.DedAutoRegioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for DedAutoRegione. It shares the column with the property above and
        ''' differs only in the flag it forwards.
        ''' </summary>
        Public ReadOnly Property DedAutoRegione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt760_072.DedAutoRegioneColumn), Me.dt760_072.DedAutoRegioneColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " VarDimCod09 "
        ''' <summary>
        ''' The code is a String column separate from the VarDimVal09 amount. This setter writes
        ''' only the VarDimCod09 column, so a code and bridator amount must each be assigned.
        ''' </summary>
        Public Property VarDimCod09() As String
            Get
                ' String columns use GetFieldString with just the cell and the column name. No
                ' sign flag applies to text.
                Return GetFieldString(Me(Me.dt760_072.VarDimCod09Column), Me.dt760_072.VarDimCod09Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Assigning the code goes through SetField(Of String). Any treatment of Nothing or
                ' empty text is left to that helper.
                SetField(Of String)(Me(Me.dt760_072.VarDimCod09Column), Value, Me.dt760_072.VarDimCod09Column.ColumnName)
            End Set
        End Property
#End Region

#Region " VarDimVal09 "
        Public Property VarDimVal09() As Long
            Get
                ' Reads the amount column with bolNegative False. This column is separate from the
                ' String code column declared just above.
                Return GetFieldLong(Me(Me.dt760_072.VarDimVal09Column), Me.dt760_072.VarDimVal09Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_072.VarDimVal09Column), Value, Me.dt760_072.VarDimVal09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag-taking read exists only for the amount, not for its code column.
        ''' </summary>
        Public ReadOnly Property VarDimVal09(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt760_072.VarDimVal09Column), Me.dt760_072.VarDimVal09Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " VarDimCod26 "
        Public Property VarDimCod26() As String
            Get
                ' VarDimCod26 follows the same String pattern as VarDimCod09.
                Return GetFieldString(Me(Me.dt760_072.VarDimCod26Column), Me.dt760_072.VarDimCod26Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dt760_072.VarDimCod26Column), Value, Me.dt760_072.VarDimCod26Column.ColumnName)
            End Set
        End Property
#End Region

#Region " VarDimVal26 "
        ''' <summary>
        ''' The VarDimVal26 amount is a Long column with the usual default read and flag overload.
        ''' </summary>
        Public Property VarDimVal26() As Long
            Get
                Return GetFieldLong(Me(Me.dt760_072.VarDimVal26Column), Me.dt760_072.VarDimVal26Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_072.VarDimVal26Column), Value, Me.dt760_072.VarDimVal26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal26(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards bolNegative for VarDimVal26 in the same way as the other amount
                ' overloads.
                Return GetFieldLong(Me(Me.dt760_072.VarDimVal26Column), Me.dt760_072.VarDimVal26Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " VarDimCod43 "
        Public Property VarDimCod43() As String
            Get
                ' Plain String read of VarDimCod43 through GetFieldString.
                Return GetFieldString(Me(Me.dt760_072.VarDimCod43Column), Me.dt760_072.VarDimCod43Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dt760_072.VarDimCod43Column), Value, Me.dt760_072.VarDimCod43Column.ColumnName)
            End Set
        End Property
#End Region

#Region " VarDimVal43 "
        Public Property VarDimVal43() As Long
            Get
                ' Default read of VarDimVal43 with bolNegative False.
                Return GetFieldLong(Me(Me.dt760_072.VarDimVal43Column), Me.dt760_072.VarDimVal43Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_072.VarDimVal43Column), Value, Me.dt760_072.VarDimVal43Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Caller-chosen bolNegative read of VarDimVal43.
        ''' </summary>
        Public ReadOnly Property VarDimVal43(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt760_072.VarDimVal43Column), Me.dt760_072.VarDimVal43Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " VarDimCod44 "
        ''' <summary>
        ''' Paired with VarDimVal44. Each column is still assigned on bridator own.
        ''' </summary>
        Public Property VarDimCod44() As String
            Get
                ' String read of VarDimCod44, using the same helper and arguments as the other
                ' code columns.
                Return GetFieldString(Me(Me.dt760_072.VarDimCod44Column), Me.dt760_072.VarDimCod44Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(Me.dt760_072.VarDimCod44Column), Value, Me.dt760_072.VarDimCod44Column.ColumnName)
            End Set
        End Property
#End Region

#Region " VarDimVal44 "
        Public Property VarDimVal44() As Long
            Get
                ' Default read of VarDimVal44. The overload below is the only way to pass a
                ' different bolNegative.
                Return GetFieldLong(Me(Me.dt760_072.VarDimVal44Column), Me.dt760_072.VarDimVal44Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_072.VarDimVal44Column), Value, Me.dt760_072.VarDimVal44Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal44(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag-taking read of VarDimVal44. It has no setter, so writes always go through
                ' the parameterless VarDimVal44.
                Return GetFieldLong(Me(Me.dt760_072.VarDimVal44Column), Me.dt760_072.VarDimVal44Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " PerditeNoCompIlli "
        Public Property PerditeNoCompIlli() As Long
            Get
                ' The three PerditeNoComp columns are independent Long cells. Each has its own
                ' default read and flag overload, and nothing here keeps them consistent with one
                ' another.
                Return GetFieldLong(Me(Me.dt760_072.PerditeNoCompIlliColumn), Me.dt760_072.PerditeNoCompIlliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_072.PerditeNoCompIlliColumn), Value, Me.dt760_072.PerditeNoCompIlliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditeNoCompIlli(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards bolNegative for PerditeNoCompIlli.
                Return GetFieldLong(Me(Me.dt760_072.PerditeNoCompIlliColumn), Me.dt760_072.PerditeNoCompIlliColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " PerditeNoCompPN "
        Public Property PerditeNoCompPN() As Long
            Get
                ' Default read of PerditeNoCompPN with bolNegative False.
                Return GetFieldLong(Me(Me.dt760_072.PerditeNoCompPNColumn), Me.dt760_072.PerditeNoCompPNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_072.PerditeNoCompPNColumn), Value, Me.dt760_072.PerditeNoCompPNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditeNoCompPN(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag-taking read of PerditeNoCompPN.
                Return GetFieldLong(Me(Me.dt760_072.PerditeNoCompPNColumn), Me.dt760_072.PerditeNoCompPNColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " PerditeNoCompPNIll "
        Public Property PerditeNoCompPNIll() As Long
            Get
                ' Default read of PerditeNoCompPNIll. Its column object is distinct from
                ' PerditeNoCompPN despite the similar name.
                Return GetFieldLong(Me(Me.dt760_072.PerditeNoCompPNIllColumn), Me.dt760_072.PerditeNoCompPNIllColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_072.PerditeNoCompPNIllColumn), Value, Me.dt760_072.PerditeNoCompPNIllColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditeNoCompPNIll(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards bolNegative for PerditeNoCompPNIll.
                Return GetFieldLong(Me(Me.dt760_072.PerditeNoCompPNIllColumn), Me.dt760_072.PerditeNoCompPNIllColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " ProvEse_c1 "
        Public Property ProvEse_c1() As Long
            Get
                ' ProvEse_c1 and ProvEse_c2 are separate Long columns that share the same accessor
                ' shape.
                Return GetFieldLong(Me(Me.dt760_072.ProvEse_c1Column), Me.dt760_072.ProvEse_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_072.ProvEse_c1Column), Value, Me.dt760_072.ProvEse_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProvEse_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag-taking read of ProvEse_c1.
                Return GetFieldLong(Me(Me.dt760_072.ProvEse_c1Column), Me.dt760_072.ProvEse_c1Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region " ProvEse_c2 "
        Public Property ProvEse_c2() As Long
            Get
                ' Default read of ProvEse_c2, with bolNegative False.
                Return GetFieldLong(Me(Me.dt760_072.ProvEse_c2Column), Me.dt760_072.ProvEse_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(Me.dt760_072.ProvEse_c2Column), Value, Me.dt760_072.ProvEse_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last flag overload in the row. Like every other one, it only forwards the caller's
        ''' bolNegative to GetFieldLong for its own column.
        ''' </summary>
        Public ReadOnly Property ProvEse_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(Me.dt760_072.ProvEse_c2Column), Me.dt760_072.ProvEse_c2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

    End Class

End Class
