Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        '''<summary>
        '''Represents the property explorer for the AVI11ALTREDEST column.
        '''</summary>
        Public Property AVI11AltreDest() As System.Int64
            Get
                ' Me(column) reads the row's default version. During an edit that is the proposed
                ' value, and on a row marked Deleted the read throws
                ' DeletedRowInaccessibleException before GetFieldlong is reached.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI11AltreDestColumn), Me.dtBIL_006.AVI11AltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                ' The type argument matches the property's Int64, so Value is handed over with no
                ' conversion. This setter is the only way to store the column, because the flagged
                ' overload is ReadOnly.
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI11AltreDestColumn), Value, Me.dtBIL_006.AVI11AltreDestColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI11ALTREDEST column.
        '''</summary>
        Public ReadOnly Property AVI11AltreDest(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' VB accepts this overload beside the plain property because bridator parameter list
                ' differs. It differs from the plain getter only in passing the caller's flag
                ' through, and it has no setter.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI11AltreDestColumn), Me.dtBIL_006.AVI11AltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI11INCRE column.
        '''</summary>
        Public Property AVI11Incre() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI11IncreColumn), Me.dtBIL_006.AVI11IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI11IncreColumn), Value, Me.dtBIL_006.AVI11IncreColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI11INCRE column.
        '''</summary>
        Public ReadOnly Property AVI11Incre(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI11IncreColumn), Me.dtBIL_006.AVI11IncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI11DECRE column.
        '''</summary>
        Public Property AVI11Decre() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI11DecreColumn), Me.dtBIL_006.AVI11DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI11DecreColumn), Value, Me.dtBIL_006.AVI11DecreColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI11DECRE column.
        '''</summary>
        Public ReadOnly Property AVI11Decre(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI11DecreColumn), Me.dtBIL_006.AVI11DecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI11RICLA column.
        '''</summary>
        Public Property AVI11Ricla() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI11RiclaColumn), Me.dtBIL_006.AVI11RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI11RiclaColumn), Value, Me.dtBIL_006.AVI11RiclaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI11RICLA column.
        '''</summary>
        Public ReadOnly Property AVI11Ricla(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI11RiclaColumn), Me.dtBIL_006.AVI11RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI12 column.
        '''</summary>
        Public Property AVI12() As System.Int64
            Get
                ' The AVI12 amounts follow the same pairing as AVI11: a read-write property with a
                ' False flag, plus a read-only overload taking the flag. Keep both halves when
                ' adding or renaming a column, or callers lose one way of reading it.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI12Column), Me.dtBIL_006.AVI12Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI12Column), Value, Me.dtBIL_006.AVI12Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI12 column.
        '''</summary>
        Public ReadOnly Property AVI12(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI12Column), Me.dtBIL_006.AVI12Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the Q_AVI12 column.
        '''</summary>
        Public Property Q_AVI12() As System.Int64
            Get
                ' Q_AVI12 goes through the same Int64 read and write path as the amounts, so it is
                ' stored and returned as a whole number.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AVI12Column), Me.dtBIL_006.Q_AVI12Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.Q_AVI12Column), Value, Me.dtBIL_006.Q_AVI12Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the Q_AVI12 column.
        '''</summary>
        Public ReadOnly Property Q_AVI12(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AVI12Column), Me.dtBIL_006.Q_AVI12Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI12ATTR column.
        '''</summary>
        Public Property AVI12Attr() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI12AttrColumn), Me.dtBIL_006.AVI12AttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI12AttrColumn), Value, Me.dtBIL_006.AVI12AttrColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI12ATTR column.
        '''</summary>
        Public ReadOnly Property AVI12Attr(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI12AttrColumn), Me.dtBIL_006.AVI12AttrColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI12_ALTREDEST column.
        '''</summary>
        Public Property AVI12AltreDest() As System.Int64
            Get
                ' The summary spells the column AVI12_ALTREDEST, while the code reaches it through
                ' AVI12AltreDestColumn. The name handed to GetFieldlong is that column object's
                ' ColumnName, not the summary text.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI12AltreDestColumn), Me.dtBIL_006.AVI12AltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI12AltreDestColumn), Value, Me.dtBIL_006.AVI12AltreDestColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI12_ALTREDEST column.
        '''</summary>
        Public ReadOnly Property AVI12AltreDest(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI12AltreDestColumn), Me.dtBIL_006.AVI12AltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI12INCRE column.
        '''</summary>
        Public Property AVI12Incre() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI12IncreColumn), Me.dtBIL_006.AVI12IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI12IncreColumn), Value, Me.dtBIL_006.AVI12IncreColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI12INCRE column.
        '''</summary>
        Public ReadOnly Property AVI12Incre(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI12IncreColumn), Me.dtBIL_006.AVI12IncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI12_DECRE column.
        '''</summary>
        Public Property AVI12Decre() As System.Int64
            Get
                ' The summary says AVI12_DECRE, but the column object used is AVI12DecreColumn.
                ' Bridator ColumnName is what reaches GetFieldlong and SetField.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI12DecreColumn), Me.dtBIL_006.AVI12DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI12DecreColumn), Value, Me.dtBIL_006.AVI12DecreColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI12_DECRE column.
        '''</summary>
        Public ReadOnly Property AVI12Decre(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI12DecreColumn), Me.dtBIL_006.AVI12DecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI12RICLA column.
        '''</summary>
        Public Property AVI12Ricla() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI12RiclaColumn), Me.dtBIL_006.AVI12RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI12RiclaColumn), Value, Me.dtBIL_006.AVI12RiclaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI12RICLA column.
        '''</summary>
        Public ReadOnly Property AVI12Ricla(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI12RiclaColumn), Me.dtBIL_006.AVI12RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI13 column.
        '''</summary>
        Public Property AVI13() As System.Int64
            Get
                ' The AVI13 amounts repeat the AVI12 pattern. Each getter and setter names bridator own
                ' column object twice, once for the value and once for ColumnName, so both
                ' references must change together.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI13Column), Me.dtBIL_006.AVI13Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI13Column), Value, Me.dtBIL_006.AVI13Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI13 column.
        '''</summary>
        Public ReadOnly Property AVI13(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI13Column), Me.dtBIL_006.AVI13Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the Q_AVI13 column.
        '''</summary>
        Public Property Q_AVI13() As System.Int64
            Get
                ' Q_AVI13 shares the Int64 path of the AVI13 amounts, so it holds only whole
                ' numbers like they do.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AVI13Column), Me.dtBIL_006.Q_AVI13Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.Q_AVI13Column), Value, Me.dtBIL_006.Q_AVI13Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the Q_AVI13 column.
        '''</summary>
        Public ReadOnly Property Q_AVI13(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AVI13Column), Me.dtBIL_006.Q_AVI13Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI13ATTR column.
        '''</summary>
        Public Property AVI13Attr() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI13AttrColumn), Me.dtBIL_006.AVI13AttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI13AttrColumn), Value, Me.dtBIL_006.AVI13AttrColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI13ATTR column.
        '''</summary>
        Public ReadOnly Property AVI13Attr(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI13AttrColumn), Me.dtBIL_006.AVI13AttrColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI13_ALTREDEST column.
        '''</summary>
        Public Property AVI13AltreDest() As System.Int64
            Get
                ' The summary spells AVI13_ALTREDEST, while the accessor uses
                ' AVI13AltreDestColumn. The column object, not the summary text, decides which
                ' field is read and written.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI13AltreDestColumn), Me.dtBIL_006.AVI13AltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI13AltreDestColumn), Value, Me.dtBIL_006.AVI13AltreDestColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI13_ALTREDEST column.
        '''</summary>
        Public ReadOnly Property AVI13AltreDest(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI13AltreDestColumn), Me.dtBIL_006.AVI13AltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI13INCRE column.
        '''</summary>
        Public Property AVI13Incre() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI13IncreColumn), Me.dtBIL_006.AVI13IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI13IncreColumn), Value, Me.dtBIL_006.AVI13IncreColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI13INCRE column.
        '''</summary>
        Public ReadOnly Property AVI13Incre(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI13IncreColumn), Me.dtBIL_006.AVI13IncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI13_DECRE column.
        '''</summary>
        Public Property AVI13Decre() As System.Int64
            Get
                ' The summary says AVI13_DECRE, but the column object used is AVI13DecreColumn.
                ' Bridator ColumnName is what is passed on.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI13DecreColumn), Me.dtBIL_006.AVI13DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                ' The value and the name passed here both come from AVI13DecreColumn. Pointing one
                ' at another column while leaving the other would hand SetField a mismatched pair.
                Me.SetField(Of System.Int64)(Me(Me.dtBIL_006.AVI13DecreColumn), Value, Me.dtBIL_006.AVI13DecreColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the property explorer for the AVI13_DECRE column.
        '''</summary>
        Public ReadOnly Property AVI13Decre(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVI13DecreColumn), Me.dtBIL_006.AVI13DecreColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
