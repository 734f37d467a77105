Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_044
    Inherits DataSetBase

    Partial Public Class _760_044Row
        Inherits DataRowBase

        ''' <summary>
        ''' This column has only the read form that takes bolNegative. There is no parameterless
        ''' property and no setter here, so this class cannot write the value.
        ''' </summary>
        Public ReadOnly Property ErogLib_c2_Ires(bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is forwarded to GetFieldlong unchanged. Int64 is the same type
                ' as Long, so this returns the same kind of value as the Long accessors of the
                ' 760_040 row.
                Return GetFieldlong(Me(dt760_044.ErogLib_c2_IresColumn), dt760_044.ErogLib_c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter hands the value to SetField with the column name and does no range or sign
        ''' check of bridator own, so any Int64 is passed on.
        ''' </summary>
        Public Property ProvEse_c2_Ires() As Int64
            Get
                ' The parameterless getter always passes False as the flag to GetFieldlong.
                Return GetFieldlong(Me(dt760_044.ProvEse_c2_IresColumn), dt760_044.ProvEse_c2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The value goes to SetField as given. The column name is passed alongside the
                ' cell, so SetField knows which column it was handed.
                SetField(Me(dt760_044.ProvEse_c2_IresColumn), value, dt760_044.ProvEse_c2_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic allows a property to be overloaded by bridator parameter list. This read-only
        ''' form passes the caller's bolNegative to GetFieldlong, while the parameterless form
        ''' beside it always passes False. Every Int64 column below repeats the same pair.
        ''' </summary>
        Public ReadOnly Property ProvEse_c2_Ires(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.ProvEse_c2_IresColumn), dt760_044.ProvEse_c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdPN_Ires follows the standard pair: a read/write property reading with False, plus
        ''' the read-only overload with the flag.
        ''' </summary>
        Public Property PerdPN_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_044.PerdPN_IresColumn), dt760_044.PerdPN_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' No sign check is done. A loss written here as a negative or a positive number is
                ' stored exactly as supplied.
                SetField(Me(dt760_044.PerdPN_IresColumn), value, dt760_044.PerdPN_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdPN_Ires(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.PerdPN_IresColumn), dt760_044.PerdPN_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The column is independent of PerditeAnno_Ires and the PerditeComp columns. Nothing here
        ''' keeps them consistent with each other.
        ''' </summary>
        Public Property RedPerd_EncSpPf_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_044.RedPerd_EncSpPf_IresColumn), dt760_044.RedPerd_EncSpPf_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_044.RedPerd_EncSpPf_IresColumn), value, dt760_044.RedPerd_EncSpPf_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RedPerd_EncSpPf_Ires(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.RedPerd_EncSpPf_IresColumn), dt760_044.RedPerd_EncSpPf_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter returns the stored cell. Nothing in this row computes the year's loss from
        ''' other columns.
        ''' </summary>
        Public Property PerditeAnno_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_044.PerditeAnno_IresColumn), dt760_044.PerditeAnno_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_044.PerditeAnno_IresColumn), value, dt760_044.PerditeAnno_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditeAnno_Ires(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.PerditeAnno_IresColumn), dt760_044.PerditeAnno_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerditeComp_c1, c2 and c3 are three separate columns, each with its own pair of
        ''' accessors and no shared total.
        ''' </summary>
        Public Property PerditeComp_c1_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_044.PerditeComp_c1_IresColumn), dt760_044.PerditeComp_c1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_044.PerditeComp_c1_IresColumn), value, dt760_044.PerditeComp_c1_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditeComp_c1_Ires(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.PerditeComp_c1_IresColumn), dt760_044.PerditeComp_c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads the c2 column only. The c1 and c3 values are not consulted.
        ''' </summary>
        Public Property PerditeComp_c2_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_044.PerditeComp_c2_IresColumn), dt760_044.PerditeComp_c2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_044.PerditeComp_c2_IresColumn), value, dt760_044.PerditeComp_c2_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditeComp_c2_Ires(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.PerditeComp_c2_IresColumn), dt760_044.PerditeComp_c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The c3 column follows the same pattern. Writing it leaves c1 and c2 unchanged.
        ''' </summary>
        Public Property PerditeComp_c3_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_044.PerditeComp_c3_IresColumn), dt760_044.PerditeComp_c3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_044.PerditeComp_c3_IresColumn), value, dt760_044.PerditeComp_c3_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerditeComp_c3_Ires(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.PerditeComp_c3_IresColumn), dt760_044.PerditeComp_c3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The parameterless getter passes False. The overload below passes the caller's flag for
        ''' the same column.
        ''' </summary>
        Public Property ReddTrustPN_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_044.ReddTrustPN_IresColumn), dt760_044.ReddTrustPN_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_044.ReddTrustPN_IresColumn), value, dt760_044.ReddTrustPN_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddTrustPN_Ires(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.ReddTrustPN_IresColumn), dt760_044.ReddTrustPN_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reddito_ENC_PF_Ires is stored on its own and not derived from the loss or reduction
        ''' columns above.
        ''' </summary>
        Public Property Reddito_ENC_PF_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_044.Reddito_ENC_PF_IresColumn), dt760_044.Reddito_ENC_PF_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_044.Reddito_ENC_PF_IresColumn), value, dt760_044.Reddito_ENC_PF_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Reddito_ENC_PF_Ires(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.Reddito_ENC_PF_IresColumn), dt760_044.Reddito_ENC_PF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PlusvRat_c1 and QuotaPlusv_c1 are separate columns. Setting one does not update the
        ''' other.
        ''' </summary>
        Public Property PlusvRat_c1() As Int64
            Get
                Return GetFieldlong(Me(dt760_044.PlusvRat_c1Column), dt760_044.PlusvRat_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_044.PlusvRat_c1Column), value, dt760_044.PlusvRat_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvRat_c1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.PlusvRat_c1Column), dt760_044.PlusvRat_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PlusvRat_c2 is read and written independently of PlusvRat_c1.
        ''' </summary>
        Public Property PlusvRat_c2() As Int64
            Get
                Return GetFieldlong(Me(dt760_044.PlusvRat_c2Column), dt760_044.PlusvRat_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_044.PlusvRat_c2Column), value, dt760_044.PlusvRat_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvRat_c2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.PlusvRat_c2Column), dt760_044.PlusvRat_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' QuotaPlusv_c1 is a stored amount with the usual pair of accessors. Nothing here
        ''' calculates it from PlusvRat_c1.
        ''' </summary>
        Public Property QuotaPlusv_c1() As Int64
            Get
                Return GetFieldlong(Me(dt760_044.QuotaPlusv_c1Column), dt760_044.QuotaPlusv_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_044.QuotaPlusv_c1Column), value, dt760_044.QuotaPlusv_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property QuotaPlusv_c1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.QuotaPlusv_c1Column), dt760_044.QuotaPlusv_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern for the c2 share: read/write with False, and a read-only overload with the
        ''' flag.
        ''' </summary>
        Public Property QuotaPlusv_c2() As Int64
            Get
                Return GetFieldlong(Me(dt760_044.QuotaPlusv_c2Column), dt760_044.QuotaPlusv_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_044.QuotaPlusv_c2Column), value, dt760_044.QuotaPlusv_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property QuotaPlusv_c2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.QuotaPlusv_c2Column), dt760_044.QuotaPlusv_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ContrRat_c1 pairs with QuotaContr_c2 below only by name. Each is its own column and is
        ''' written separately.
        ''' </summary>
        Public Property ContrRat_c1() As Int64
            Get
                Return GetFieldlong(Me(dt760_044.ContrRat_c1Column), dt760_044.ContrRat_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_044.ContrRat_c1Column), value, dt760_044.ContrRat_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ContrRat_c1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.ContrRat_c1Column), dt760_044.ContrRat_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter stores the value with no check, like every Int64 setter in this row.
        ''' </summary>
        Public Property QuotaContr_c2() As Int64
            Get
                Return GetFieldlong(Me(dt760_044.QuotaContr_c2Column), dt760_044.QuotaContr_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_044.QuotaContr_c2Column), value, dt760_044.QuotaContr_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property QuotaContr_c2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_044.QuotaContr_c2Column), dt760_044.QuotaContr_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter reads through GetFieldString with no check. A value already in the row that
        ''' is outside the allowed list is returned as it stands; only writes through this property
        ''' are checked.
        ''' </summary>
        Public Property AgevTerrTipo_1() As String
            Get
                ' Any conversion of an empty cell into a string is left to GetFieldString. The
                ' getter itself adds no default.
                Return GetFieldString(Me(dt760_044.AgevTerrTipo_1Column), dt760_044.AgevTerrTipo_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The value passes only when it equals one whole entry of the pipe-separated text.
                ' A Nothing value skips the check and clears the column without any message being
                ' shown.
                If value IsNot Nothing AndAlso Not "  |60".Split("|"c).Contains(value.ToString()) Then
                    ' A rejected value is never stored. The user gets a modal message box, the row
                    ' keeps bridator previous value and no exception reaches the caller. Code that sets
                    ' this property cannot tell from the call whether the write happened; it has
                    ' to read the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrTipo_1 della tabella 760_044", value.ToString()))
                Else
                    ' Reached when value is Nothing or matches an entry. "  |60".Split("|"c)
                    ' yields two entries, two spaces and "60", so "60" and "  " are stored, while
                    ' "6", "060", " " and "" fail the check. Comparison is exact, so surrounding
                    ' spaces matter.
                    SetField(Me(dt760_044.AgevTerrTipo_1Column), value, dt760_044.AgevTerrTipo_1Column.ColumnName)
                End If

            End Set
        End Property
        ''' <summary>
        ''' Same check pattern as AgevTerrTipo_1, with a different list of allowed codes.
        ''' </summary>
        Public Property AgevTerrStato_1() As String
            Get
                ' The getter performs no check, so a code written into the row by other means is
                ' returned unchanged.
                Return GetFieldString(Me(dt760_044.AgevTerrStato_1Column), dt760_044.AgevTerrStato_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This uses the same whole-entry rule as AgevTerrTipo_1, against this list of codes.
                ' When the check fails the column is left unchanged.
                If value IsNot Nothing AndAlso Not " |A|B|C|D|E|F".Split("|"c).Contains(value.ToString()) Then
                    ' Because AndAlso short-circuits, this branch runs only when value is not
                    ' Nothing, so value.ToString() here never operates on Nothing.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrStato_1 della tabella 760_044", value.ToString()))
                Else
                    ' " |A|B|C|D|E|F" splits into seven entries: one space and the letters A to F.
                    ' Contains uses exact, case-sensitive string equality, so "a", "A " and "" are
                    ' all rejected, while "C" and " " are stored.
                    SetField(Me(dt760_044.AgevTerrStato_1Column), value, dt760_044.AgevTerrStato_1Column.ColumnName)
                End If

            End Set
        End Property
        ''' <summary>
        ''' Unlike AgevTerrTipo_1 and AgevTerrStato_1, this setter and the one for AgevTerrAnnRich_1
        ''' store the string without checking it against a list of allowed values.
        ''' </summary>
        Public Property AgevTerrAnnDecor_1() As String
            Get
                ' The getter returns the stored text as is. No parsing into a number is done here.
                Return GetFieldString(Me(dt760_044.AgevTerrAnnDecor_1Column), dt760_044.AgevTerrAnnDecor_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Any text, Nothing included, is passed to SetField. Nothing ensures it forms a
                ' valid year.
                SetField(Me(dt760_044.AgevTerrAnnDecor_1Column), value, dt760_044.AgevTerrAnnDecor_1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' AgevTerrAnnRich_1 is read through GetFieldString, like the other text columns of parcel
        ''' 1.
        ''' </summary>
        Public Property AgevTerrAnnRich_1() As String
            Get
                Return GetFieldString(Me(dt760_044.AgevTerrAnnRich_1Column), dt760_044.AgevTerrAnnRich_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The value is stored without checking its format or comparing it with
                ' AgevTerrAnnDecor_1.
                SetField(Me(dt760_044.AgevTerrAnnRich_1Column), value, dt760_044.AgevTerrAnnRich_1Column.ColumnName)
            End Set
        End Property
    End Class
End Class
