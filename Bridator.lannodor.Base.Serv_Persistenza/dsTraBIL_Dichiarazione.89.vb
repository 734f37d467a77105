' Exposes typed Int64 and String properties over the cells of one dataset row, reaching each cell
' by indexing the row with a column object taken from dtBIL_006. Each Int64 column has a
' read/write property whose getter passes False to GetFieldlong, plus a read-only overload whose
' Boolean goes straight to that same helper. RiepCopPerdIIIAVI3 appears only as the overload.
' String columns read through GetFieldString, which takes no flag. Every setter calls SetField
' with the cell's current contents, the new value and the column name, so the row's cells are the
' only state these properties share.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_006Row
        Inherits DataRowBase
        ''' <summary>
        ''' Sign-adjusted read of RiepCopPerdIIIAVI3. This overload is read-only, so bridator value
        ''' cannot be assigned through it. The bolNegative flag goes unchanged to GetFieldlong, the
        ''' same helper the plain getters use.
        ''' </summary>
        Public ReadOnly Property RiepCopPerdIIIAVI3(ByVal bolNegative As Boolean) As Int64
            Get
                ' Me(column) returns the raw boxed cell, so a null cell reaches GetFieldlong as
                ' DBNull.Value. Any converting or defaulting of that value is done by the helper,
                ' not by this property.
                Return GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVI3Column), dtBIL_006.RiepCopPerdIIIAVI3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter hard-codes False, so RiepAltreAVI3 and RiepAltreAVI3(False) make an identical
        ''' helper call on the same cell and always return the same number.
        ''' </summary>
        Public Property RiepAltreAVI3() As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreAVI3Column), dtBIL_006.RiepAltreAVI3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The column name is passed along with the cell value, so the helper gets the
                ' field's name as well as bridator content.
                SetField(Me(dtBIL_006.RiepAltreAVI3Column), value, dtBIL_006.RiepAltreAVI3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB tells this overload apart from the plain property by bridator argument, so callers write
        ''' RiepAltreAVI3(True) to get the sign-adjusted reading. Both forms read the same column. A
        ''' value written through the plain setter is what this overload sees next.
        ''' </summary>
        Public ReadOnly Property RiepAltreAVI3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreAVI3Column), dtBIL_006.RiepAltreAVI3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The numerals I, II and III in these names are separate columns, each with bridator own column
        ''' object. A copied accessor left pointing at the wrong one would read or write a different
        ''' field and still compile.
        ''' </summary>
        Public Property RiepAltreIAVI3() As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIAVI3Column), dtBIL_006.RiepAltreIAVI3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' SetField receives the value the cell holds at the time of the call alongside the
                ' new one, read through the same indexer the getter uses.
                SetField(Me(dtBIL_006.RiepAltreIAVI3Column), value, dtBIL_006.RiepAltreIAVI3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Worked case: after RiepAltreIAVI3 = 250, calling this overload with False reads back
        ''' whatever GetFieldlong makes of the stored 250, exactly as the plain getter does. With
        ''' True the same cell goes in and only the flag differs.
        ''' </summary>
        Public ReadOnly Property RiepAltreIAVI3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIAVI3Column), dtBIL_006.RiepAltreIAVI3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each pair like this names its column six times: twice in the getter, twice in the setter
        ''' and twice in the overload. Adding or editing a column means changing all six references
        ''' together.
        ''' </summary>
        Public Property RiepAltreIIAVI3() As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIIAVI3Column), dtBIL_006.RiepAltreIIAVI3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dtBIL_006.RiepAltreIIAVI3Column), value, dtBIL_006.RiepAltreIIAVI3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIAVI3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIIAVI3Column), dtBIL_006.RiepAltreIIAVI3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RiepAltreIIIAVI3() As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIIIAVI3Column), dtBIL_006.RiepAltreIIIAVI3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dtBIL_006.RiepAltreIIIAVI3Column), value, dtBIL_006.RiepAltreIIIAVI3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIIAVI3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIIIAVI3Column), dtBIL_006.RiepAltreIIIAVI3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' OrigineAVI4 is a String column, so it has no Boolean overload. Its getter passes only
        ''' the cell and the column name to GetFieldString.
        ''' </summary>
        Public Property OrigineAVI4() As String
            Get
                Return GetFieldString(Me(dtBIL_006.OrigineAVI4Column), dtBIL_006.OrigineAVI4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_006.OrigineAVI4Column), value, dtBIL_006.OrigineAVI4Column.ColumnName)
            End Set
        End Property
        Public Property PossibAVI4() As String
            Get
                Return GetFieldString(Me(dtBIL_006.PossibAVI4Column), dtBIL_006.PossibAVI4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_006.PossibAVI4Column), value, dtBIL_006.PossibAVI4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' QuotaAVI4 is the first Int64 column of the AVI4 group and, unlike OrigineAVI4 and
        ''' PossibAVI4 before it, comes with the flag-taking overload.
        ''' </summary>
        Public Property QuotaAVI4() As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.QuotaAVI4Column), dtBIL_006.QuotaAVI4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dtBIL_006.QuotaAVI4Column), value, dtBIL_006.QuotaAVI4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is chosen at each read and nothing on the row records it, since this getter
        ''' only returns a value. Two reads of the same cell with different flags can therefore
        ''' follow one another freely.
        ''' </summary>
        Public ReadOnly Property QuotaAVI4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.QuotaAVI4Column), dtBIL_006.QuotaAVI4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RiepCopPerdAVI4 and the I, II and III variants below map to four separate cells. No
        ''' property in this class adds, compares or derives one cell from another, so each returns
        ''' only its own column's value.
        ''' </summary>
        Public Property RiepCopPerdAVI4() As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepCopPerdAVI4Column), dtBIL_006.RiepCopPerdAVI4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dtBIL_006.RiepCopPerdAVI4Column), value, dtBIL_006.RiepCopPerdAVI4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdAVI4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepCopPerdAVI4Column), dtBIL_006.RiepCopPerdAVI4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RiepCopPerdIAVI4() As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVI4Column), dtBIL_006.RiepCopPerdIAVI4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dtBIL_006.RiepCopPerdIAVI4Column), value, dtBIL_006.RiepCopPerdIAVI4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIAVI4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepCopPerdIAVI4Column), dtBIL_006.RiepCopPerdIAVI4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RiepCopPerdIIAVI4() As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVI4Column), dtBIL_006.RiepCopPerdIIAVI4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dtBIL_006.RiepCopPerdIIAVI4Column), value, dtBIL_006.RiepCopPerdIIAVI4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIAVI4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepCopPerdIIAVI4Column), dtBIL_006.RiepCopPerdIIAVI4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RiepCopPerdIIIAVI4 is the AVI4 counterpart of RiepCopPerdIIIAVI3 above, yet a different
        ''' column. The AVI3 and AVI4 suffixes select distinct column objects from dtBIL_006 just as
        ''' the numerals do.
        ''' </summary>
        Public Property RiepCopPerdIIIAVI4() As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVI4Column), dtBIL_006.RiepCopPerdIIIAVI4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dtBIL_006.RiepCopPerdIIIAVI4Column), value, dtBIL_006.RiepCopPerdIIIAVI4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepCopPerdIIIAVI4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepCopPerdIIIAVI4Column), dtBIL_006.RiepCopPerdIIIAVI4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RiepAltreAVI4 opens the second group of four in AVI4, mirroring RiepAltreAVI3 through
        ''' RiepAltreIIIAVI3 column for column.
        ''' </summary>
        Public Property RiepAltreAVI4() As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreAVI4Column), dtBIL_006.RiepAltreAVI4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dtBIL_006.RiepAltreAVI4Column), value, dtBIL_006.RiepAltreAVI4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreAVI4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreAVI4Column), dtBIL_006.RiepAltreAVI4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RiepAltreIAVI4() As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIAVI4Column), dtBIL_006.RiepAltreIAVI4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dtBIL_006.RiepAltreIAVI4Column), value, dtBIL_006.RiepAltreIAVI4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIAVI4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIAVI4Column), dtBIL_006.RiepAltreIAVI4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RiepAltreIIAVI4() As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIIAVI4Column), dtBIL_006.RiepAltreIIAVI4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dtBIL_006.RiepAltreIIAVI4Column), value, dtBIL_006.RiepAltreIIAVI4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RiepAltreIIAVI4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIIAVI4Column), dtBIL_006.RiepAltreIIAVI4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A write such as RiepAltreIIIAVI4 = -40 passes the Int64 -40 to SetField unchanged. The
        ''' write path does no sign handling; only the read overload carries a flag.
        ''' </summary>
        Public Property RiepAltreIIIAVI4() As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIIIAVI4Column), dtBIL_006.RiepAltreIIIAVI4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dtBIL_006.RiepAltreIIIAVI4Column), value, dtBIL_006.RiepAltreIIIAVI4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This getter passes the same cell and column name as the plain getter above, so with
        ''' bolNegative False both return the same result for any stored value.
        ''' </summary>
        Public ReadOnly Property RiepAltreIIIAVI4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtBIL_006.RiepAltreIIIAVI4Column), dtBIL_006.RiepAltreIIIAVI4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' OrigineAVI5 and PossibAVI5 begin the AVI5 string columns with the same shape as
        ''' OrigineAVI4 and PossibAVI4: a getter through GetFieldString, a setter through SetField,
        ''' and no overload.
        ''' </summary>
        Public Property OrigineAVI5() As String
            Get
                Return GetFieldString(Me(dtBIL_006.OrigineAVI5Column), dtBIL_006.OrigineAVI5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_006.OrigineAVI5Column), value, dtBIL_006.OrigineAVI5Column.ColumnName)
            End Set
        End Property
        Public Property PossibAVI5() As String
            Get
                Return GetFieldString(Me(dtBIL_006.PossibAVI5Column), dtBIL_006.PossibAVI5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As in every setter here, a Nothing value is forwarded as it is. Whether the cell
                ' then ends up null, empty or rejected depends on SetField.
                SetField(Me(dtBIL_006.PossibAVI5Column), value, dtBIL_006.PossibAVI5Column.ColumnName)
            End Set
        End Property
    End Class

End Class
