' Exposes each column of a dt760_015 row as a typed property, so callers can read and write fields
' by name instead of indexing the DataRow. Each getter reads the cell through the row's DataColumn
' indexer and passes that raw value, with the column's name, to a base helper picked by type:
' GetFieldString, GetFieldShort or GetFieldlong. Each setter hands the value and the same column
' pair to SetField, so conversion and write rules are shared by every field. No state is kept
' beyond the row itself, and the properties can be called in any order. Option Strict Off lets
' narrowing between helper results and property types compile, with checks deferred to run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_015
    Inherits DataSetBase

    Partial Public Class _760_015Row
        Inherits DataRowBase

        ''' <summary>
        ''' String field. The getter adds no default or trimming of its own, so whatever a null or
        ''' empty cell turns into comes from GetFieldString.
        ''' </summary>
        Public Property C_Annota1() As String
            Get
                ' For a null cell, the DataRow indexer yields DBNull.Value rather than Nothing, so
                ' the helper receives DBNull and decides what string the caller sees.
                Return Me.GetFieldString(Me(Me.dt760_015.C_Annota1Column), Me.dt760_015.C_Annota1Column.ColumnName)
            End Get
            Set(value As String)
                ' The column object and the column name passed here must name the same column. If
                ' a property is copied and only one of the two is changed, it writes one column
                ' while reporting the name of another.
                Me.SetField(Me(Me.dt760_015.C_Annota1Column), value, Me.dt760_015.C_Annota1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same shape as C_Annota1 but bound to its own column. Editing one of the two never
        ''' affects the other.
        ''' </summary>
        Public Property C_Annota2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_015.C_Annota2Column), Me.dt760_015.C_Annota2Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_015.C_Annota2Column), value, Me.dt760_015.C_Annota2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long fields come in pairs. This parameterless property is the only one that can be
        ''' written, and bridator getter is the same read as S44(False). Every Long field below follows
        ''' the same pattern.
        ''' </summary>
        Public Property S44() As Long
            Get
                ' The getter always passes False, so S44 and S44(False) issue the identical
                ' GetFieldlong call and return the same value.
                Return Me.GetFieldlong(Me(Me.dt760_015.S44Column), Me.dt760_015.S44Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The setter takes no flag. SetField receives the value as given, whichever read
                ' form a caller later uses to get it back.
                Me.SetField(Me(Me.dt760_015.S44Column), value, Me.dt760_015.S44Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic tells this form apart from S44 by its argument count. S44(True) therefore
        ''' resolves here, and assigning to S44(True) does not compile because this overload is
        ''' read-only.
        ''' </summary>
        Public ReadOnly Property S44(bolNegative As Boolean) As Long
            Get
                ' The flag reaches GetFieldlong unchanged, and this class does no sign handling of
                ' bridator own. Any change to how a flagged read behaves belongs in that helper and
                ' affects every Long field at once.
                Return Me.GetFieldlong(Me(Me.dt760_015.S44Column), Me.dt760_015.S44Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the S44 pattern exactly. Only the column differs.
        ''' </summary>
        Public Property S45() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.S45Column), Me.dt760_015.S45Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_015.S45Column), value, Me.dt760_015.S45Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S45(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.S45Column), Me.dt760_015.S45Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read/write pair as S44, bound to the S46 column.
        ''' </summary>
        Public Property S46() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.S46Column), Me.dt760_015.S46Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_015.S46Column), value, Me.dt760_015.S46Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S46(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.S46Column), Me.dt760_015.S46Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read/write pair as S44, bound to the S47 column.
        ''' </summary>
        Public Property S47() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.S47Column), Me.dt760_015.S47Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_015.S47Column), value, Me.dt760_015.S47Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S47(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.S47Column), Me.dt760_015.S47Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair following the S44 pattern. The parameterless form is the only one that can be
        ''' written.
        ''' </summary>
        Public Property E21Rip_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.E21Rip_IresColumn), Me.dt760_015.E21Rip_IresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_015.E21Rip_IresColumn), value, Me.dt760_015.E21Rip_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E21Rip_Ires(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.E21Rip_IresColumn), Me.dt760_015.E21Rip_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair on MaggVal's own column. It is read and written independently of CalcMaggVal,
        ''' which this class does not tie to it.
        ''' </summary>
        Public Property MaggVal() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.MaggValColumn), Me.dt760_015.MaggValColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_015.MaggValColumn), value, Me.dt760_015.MaggValColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MaggVal(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.MaggValColumn), Me.dt760_015.MaggValColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short field with no flagged overload, because GetFieldShort is called with only the raw
        ''' value and the column name. Any value written must fit in a Short.
        ''' </summary>
        Public Property RipE21() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_015.RipE21Column), Me.dt760_015.RipE21Column.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt760_015.RipE21Column), value, Me.dt760_015.RipE21Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair following the S44 pattern. It has its own column, separate from E21Rip_Ires
        ''' and RipE21.
        ''' </summary>
        Public Property E21_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.E21_IresColumn), Me.dt760_015.E21_IresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_015.E21_IresColumn), value, Me.dt760_015.E21_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E21_Ires(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.E21_IresColumn), Me.dt760_015.E21_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair following the S44 pattern, bound to the E22_Ires column.
        ''' </summary>
        Public Property E22_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.E22_IresColumn), Me.dt760_015.E22_IresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_015.E22_IresColumn), value, Me.dt760_015.E22_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E22_Ires(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.E22_IresColumn), Me.dt760_015.E22_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair following the S44 pattern, bound to the E23_Ires column.
        ''' </summary>
        Public Property E23_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.E23_IresColumn), Me.dt760_015.E23_IresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_015.E23_IresColumn), value, Me.dt760_015.E23_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E23_Ires(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.E23_IresColumn), Me.dt760_015.E23_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair on a column separate from E23_Ires. Writing one does not change the other.
        ''' </summary>
        Public Property E23Trust_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.E23Trust_IresColumn), Me.dt760_015.E23Trust_IresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_015.E23Trust_IresColumn), value, Me.dt760_015.E23Trust_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E23Trust_Ires(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.E23Trust_IresColumn), Me.dt760_015.E23Trust_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String field read through GetFieldString. Any meaning of its stored text is left to
        ''' callers, since this class does not check it.
        ''' </summary>
        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_015.ForzaDatiColumn), Me.dt760_015.ForzaDatiColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_015.ForzaDatiColumn), value, Me.dt760_015.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String field. Storing text here does not lock or block writes to other properties,
        ''' because no setter in this class consults it.
        ''' </summary>
        Public Property QuadroChiuso() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_015.QuadroChiusoColumn), Me.dt760_015.QuadroChiusoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_015.QuadroChiusoColumn), value, Me.dt760_015.QuadroChiusoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short field, handled like RipE21. It has a single read/write property and no flag.
        ''' </summary>
        Public Property CalcMaggVal() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_015.CalcMaggValColumn), Me.dt760_015.CalcMaggValColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt760_015.CalcMaggValColumn), value, Me.dt760_015.CalcMaggValColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair following the S44 pattern. H_ValBeniStr(False) and H_ValBeniStr return the
        ''' same value.
        ''' </summary>
        Public Property H_ValBeniStr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.H_ValBeniStrColumn), Me.dt760_015.H_ValBeniStrColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_015.H_ValBeniStrColumn), value, Me.dt760_015.H_ValBeniStrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_ValBeniStr(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.H_ValBeniStrColumn), Me.dt760_015.H_ValBeniStrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String field with no validation of allowed values here. Whatever text is set reaches
        ''' SetField unchanged.
        ''' </summary>
        Public Property EsenteIva() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_015.EsenteIvaColumn), Me.dt760_015.EsenteIvaColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_015.EsenteIvaColumn), value, Me.dt760_015.EsenteIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair following the S44 pattern, bound to the VolAff column.
        ''' </summary>
        Public Property VolAff() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.VolAffColumn), Me.dt760_015.VolAffColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_015.VolAffColumn), value, Me.dt760_015.VolAffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VolAff(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.VolAffColumn), Me.dt760_015.VolAffColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair following the S44 pattern, bound to the AltreOp column.
        ''' </summary>
        Public Property AltreOp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.AltreOpColumn), Me.dt760_015.AltreOpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_015.AltreOpColumn), value, Me.dt760_015.AltreOpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreOp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.AltreOpColumn), Me.dt760_015.AltreOpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair following the S44 pattern, bound to the G17_StudiB column.
        ''' </summary>
        Public Property G17_StudiB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.G17_StudiBColumn), Me.dt760_015.G17_StudiBColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_015.G17_StudiBColumn), value, Me.dt760_015.G17_StudiBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G17_StudiB(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.G17_StudiBColumn), Me.dt760_015.G17_StudiBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair. The getter hard-codes False like every other parameterless Long getter here.
        ''' </summary>
        Public Property Iva() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.IvaColumn), Me.dt760_015.IvaColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_015.IvaColumn), value, Me.dt760_015.IvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of Iva. As with every other flagged form, the flag goes unchanged to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Iva(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_015.IvaColumn), Me.dt760_015.IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
