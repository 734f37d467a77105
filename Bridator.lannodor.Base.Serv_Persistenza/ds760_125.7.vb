' Exposes the numeric columns of one row of the dt760_125 table as Long properties on a typed row
' class nested inside a data set derived from DataSetBase. Each field follows one pattern: a
' read/write property whose getter passes three things to the inherited GetFieldlong, namely the
' row's stored value, the column name and False. Its setter passes the stored value, the new value
' and the column name to the inherited SetField(Of Long). Every field except PerdAcc also has a
' read-only overload taking bolNegative, which reads the same column but forwards the caller's
' flag instead of False. No values are held in fields here; everything is read from and written to
' the row's columns.
Partial Public Class ds760_125
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Row 760_125"



    Partial Public Class _760_125Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Q_AltCreImp"

        ''' <summary>
        ''' Read/write view of the Q_AltCreImp column. A bare reference such as row.Q_AltCreImp, or
        ''' an assignment such as row.Q_AltCreImp = 100, binds to this parameterless overload and
        ''' never to the one taking bolNegative.
        ''' </summary>
        Public Property Q_AltCreImp() As Long
            Get
                ' The row's default indexer supplies the stored object for the column, and the
                ' same column supplies its name, so the helper receives both the raw value and a
                ' label for it. The fixed False is the flag used by every plain getter.
                Return Me.GetFieldlong(Me(dt760_125.Q_AltCreImpColumn), dt760_125.Q_AltCreImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current stored value goes in as the first argument, ahead of the new value,
                ' so SetField sees the old and new values together along with the column name.
                Me.SetField(Of Long)(Me(dt760_125.Q_AltCreImpColumn), value, dt760_125.Q_AltCreImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs only by its Boolean parameter, which Visual Basic allows for
        ''' properties. Because it is ReadOnly, a write such as row.Q_AltCreImp(True) = 5 does not
        ''' compile, so writes must go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property Q_AltCreImp(ByVal bolNegative As Boolean) As Long
            Get
                ' Identical to the plain getter except that the caller's flag replaces False. As a
                ' result, Q_AltCreImp(False) and Q_AltCreImp make exactly the same call.
                Return Me.GetFieldlong(Me(dt760_125.Q_AltCreImpColumn), dt760_125.Q_AltCreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_RedCFC_S"

        ''' <summary>
        ''' The column object and its name are both taken from dt760_125 at run time, so the name
        ''' passed here always follows whatever ColumnName that column carries.
        ''' </summary>
        Public Property Q_RedCFC_S() As Long
            Get
                ' Each read goes back to the row. The row class caches nothing, so a change made
                ' to the column by any other route is seen on the next read.
                Return Me.GetFieldlong(Me(dt760_125.Q_RedCFC_SColumn), dt760_125.Q_RedCFC_SColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The Of Long type argument matches both the property type and the GetFieldlong
                ' reader, which keeps reads and writes for this column on one numeric type.
                Me.SetField(Of Long)(Me(dt760_125.Q_RedCFC_SColumn), value, dt760_125.Q_RedCFC_SColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Example: row.Q_RedCFC_S(True) and row.Q_RedCFC_S(False) both read the Q_RedCFC_S column
        ''' and differ only in the third argument handed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Q_RedCFC_S(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_RedCFC_SColumn), dt760_125.Q_RedCFC_SColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_SalFinCFC_S"

        ''' <summary>
        ''' Getter and setter index the row with the same column object, so the value stored here is
        ''' the one the getter next hands to GetFieldlong.
        ''' </summary>
        Public Property Q_SalFinCFC_S() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_SalFinCFC_SColumn), dt760_125.Q_SalFinCFC_SColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.Q_SalFinCFC_SColumn), value, dt760_125.Q_SalFinCFC_SColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-forwarding reader for Q_SalFinCFC_S. Whatever the flag changes is decided entirely
        ''' inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Q_SalFinCFC_S(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_SalFinCFC_SColumn), dt760_125.Q_SalFinCFC_SColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_ImpPagEst_S"

        Public Property Q_ImpPagEst_S() As Long
            Get
                ' The indexer argument and the name argument must always refer to the same column.
                ' Mixing Q_ImpPagEst_S with a neighbouring column would read one column while
                ' reporting the other's name.
                Return Me.GetFieldlong(Me(dt760_125.Q_ImpPagEst_SColumn), dt760_125.Q_ImpPagEst_SColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.Q_ImpPagEst_SColumn), value, dt760_125.Q_ImpPagEst_SColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_ImpPagEst_S(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_ImpPagEst_SColumn), dt760_125.Q_ImpPagEst_SColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_ImpEstPrec_S"

        ''' <summary>
        ''' Wrapper for Q_ImpEstPrec_S, built on the same getter, setter and flag-overload layout as
        ''' the fields above.
        ''' </summary>
        Public Property Q_ImpEstPrec_S() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_ImpEstPrec_SColumn), dt760_125.Q_ImpEstPrec_SColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.Q_ImpEstPrec_SColumn), value, dt760_125.Q_ImpEstPrec_SColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_ImpEstPrec_S(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_ImpEstPrec_SColumn), dt760_125.Q_ImpEstPrec_SColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_UtDistr_S"

        ''' <summary>
        ''' Q_UtDistr_S and Q_ImpUtDistr_S, which follows, are distinct columns despite their
        ''' similar names. Each property must reference its own column object in every call.
        ''' </summary>
        Public Property Q_UtDistr_S() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_UtDistr_SColumn), dt760_125.Q_UtDistr_SColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.Q_UtDistr_SColumn), value, dt760_125.Q_UtDistr_SColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_UtDistr_S(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_UtDistr_SColumn), dt760_125.Q_UtDistr_SColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_ImpUtDistr_S"

        Public Property Q_ImpUtDistr_S() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_ImpUtDistr_SColumn), dt760_125.Q_ImpUtDistr_SColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes only to Q_ImpUtDistr_S. Nothing in this setter updates Q_UtDistr_S, even
                ' though the two names are related.
                Me.SetField(Of Long)(Me(dt760_125.Q_ImpUtDistr_SColumn), value, dt760_125.Q_ImpUtDistr_SColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_ImpUtDistr_S(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_ImpUtDistr_SColumn), dt760_125.Q_ImpUtDistr_SColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_OnDetr"

        ''' <summary>
        ''' Q_OnDetr, like the other fields, has no guard or range check at this level. Any Long
        ''' value is passed straight through to SetField.
        ''' </summary>
        Public Property Q_OnDetr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_OnDetrColumn), dt760_125.Q_OnDetrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.Q_OnDetrColumn), value, dt760_125.Q_OnDetrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_OnDetr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_OnDetrColumn), dt760_125.Q_OnDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_RispEne"

        ''' <summary>
        ''' Wrapper for the Q_RispEne column with the usual plain and flagged readers.
        ''' </summary>
        Public Property Q_RispEne() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_RispEneColumn), dt760_125.Q_RispEneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.Q_RispEneColumn), value, dt760_125.Q_RispEneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_RispEne(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_RispEneColumn), dt760_125.Q_RispEneColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_ZoneSis"

        Public Property Q_ZoneSis() As Long
            Get
                ' The value returned is whatever GetFieldlong produces from the stored object.
                ' This property adds no conversion of its own.
                Return Me.GetFieldlong(Me(dt760_125.Q_ZoneSisColumn), dt760_125.Q_ZoneSisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.Q_ZoneSisColumn), value, dt760_125.Q_ZoneSisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_ZoneSis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_ZoneSisColumn), dt760_125.Q_ZoneSisColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_Noleggio"

        ''' <summary>
        ''' Q_Noleggio keeps the same pair of overloads. To add another field, copy a region like
        ''' this one and point every call at the new column.
        ''' </summary>
        Public Property Q_Noleggio() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_NoleggioColumn), dt760_125.Q_NoleggioColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.Q_NoleggioColumn), value, dt760_125.Q_NoleggioColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_Noleggio(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_NoleggioColumn), dt760_125.Q_NoleggioColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_CredImpRU"

        Public Property Q_CredImpRU() As Long
            Get
                ' Reads Q_CredImpRU with the flag fixed at False, matching the default used by
                ' every plain getter in this row.
                Return Me.GetFieldlong(Me(dt760_125.Q_CredImpRUColumn), dt760_125.Q_CredImpRUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.Q_CredImpRUColumn), value, dt760_125.Q_CredImpRUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_CredImpRU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_CredImpRUColumn), dt760_125.Q_CredImpRUColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "PerdRidPatr"

        ''' <summary>
        ''' PerdRidPatr has no Q_ prefix but behaves exactly like the prefixed fields, including its
        ''' bolNegative overload.
        ''' </summary>
        Public Property PerdRidPatr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.PerdRidPatrColumn), dt760_125.PerdRidPatrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.PerdRidPatrColumn), value, dt760_125.PerdRidPatrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdRidPatr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.PerdRidPatrColumn), dt760_125.PerdRidPatrColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Disall"

        Public Property Disall() As Long
            Get
                ' Disall is read through the same helper as the Q_ fields. Nothing in the name
                ' changes the read path.
                Return Me.GetFieldlong(Me(dt760_125.DisallColumn), dt760_125.DisallColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.DisallColumn), value, dt760_125.DisallColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Disall(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.DisallColumn), dt760_125.DisallColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_ImpAnt"

        ''' <summary>
        ''' Wrapper for Q_ImpAnt. Assigning to it replaces the stored value through SetField,
        ''' passing the old value alongside.
        ''' </summary>
        Public Property Q_ImpAnt() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_ImpAntColumn), dt760_125.Q_ImpAntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.Q_ImpAntColumn), value, dt760_125.Q_ImpAntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_ImpAnt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_ImpAntColumn), dt760_125.Q_ImpAntColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_ImpDiff"

        ''' <summary>
        ''' Q_ImpDiff is a column of its own, not computed from other fields here. Its value is only
        ''' what was stored in the row.
        ''' </summary>
        Public Property Q_ImpDiff() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_ImpDiffColumn), dt760_125.Q_ImpDiffColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.Q_ImpDiffColumn), value, dt760_125.Q_ImpDiffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_ImpDiff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_ImpDiffColumn), dt760_125.Q_ImpDiffColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_ReddRid"

        ''' <summary>
        ''' Q_ReddRid and Q_PerdRid, which follows, are independent columns. Setting one leaves the
        ''' other untouched.
        ''' </summary>
        Public Property Q_ReddRid() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_ReddRidColumn), dt760_125.Q_ReddRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.Q_ReddRidColumn), value, dt760_125.Q_ReddRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_ReddRid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_ReddRidColumn), dt760_125.Q_ReddRidColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Q_PerdRid"

        Public Property Q_PerdRid() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_PerdRidColumn), dt760_125.Q_PerdRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_125.Q_PerdRidColumn), value, dt760_125.Q_PerdRidColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last of the flagged readers. Callers that need the flag for any field above use this
        ''' parenthesised form.
        ''' </summary>
        Public ReadOnly Property Q_PerdRid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.Q_PerdRidColumn), dt760_125.Q_PerdRidColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "PerdAcc"

        ''' <summary>
        ''' PerdAcc is the only field with no bolNegative overload. A call such as row.PerdAcc(True)
        ''' therefore does not compile, and reads always pass False.
        ''' </summary>
        Public Property PerdAcc() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_125.PerdAccColumn), dt760_125.PerdAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Same write path as the other fields: the stored value, the new value and the
                ' column name go to SetField(Of Long).
                Me.SetField(Of Long)(Me(dt760_125.PerdAccColumn), value, dt760_125.PerdAccColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class
#End Region

End Class
