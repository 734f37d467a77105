Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_072Row
        Inherits DataRowBase

        '''<summary>
        '''Gets the value of the AV_CreFondC1 column.
        '''</summary>
        Public ReadOnly Property AV_CreFondC1(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) returns DBNull.Value for an empty cell instead of throwing, so
                ' GetFieldlong alone decides how a missing amount becomes a Long. On a deleted
                ' row, the indexer throws DeletedRowInaccessibleException before GetFieldlong is
                ' reached.
                Return GetFieldlong(Me(dt760_072.AV_CreFondC1Column), dt760_072.AV_CreFondC1Column.ColumnName, bolNegative)
            End Get

        End Property
        '''<summary>
        '''Gets or sets the value of the AV_CreFondTrust column.
        '''</summary>
        Public Property AV_CreFondTrust As Long
            Get
                ' The plain getter always passes False, so AV_CreFondTrust and
                ' AV_CreFondTrust(False) return the same value for the same cell. For example,
                ' whatever the plain getter yields for a stored 1500, the False overload yields
                ' too. Only a True argument can give a different result.
                Return GetFieldlong(Me(dt760_072.AV_CreFondTrustColumn), dt760_072.AV_CreFondTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The same column object supplies both the cell and the name given to SetField. If
                ' the two arguments ever name different columns, SetField receives one column's
                ' value labelled with another column's name.
                SetField(Me(dt760_072.AV_CreFondTrustColumn), Value, dt760_072.AV_CreFondTrustColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Gets the value of the AV_CreFondTrust column.
        '''</summary>
        Public ReadOnly Property AV_CreFondTrust(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload is read-only and forwards bolNegative unchanged. Every write to
                ' this column goes through the parameterless property above, which has no sign
                ' option.
                Return GetFieldlong(Me(dt760_072.AV_CreFondTrustColumn), dt760_072.AV_CreFondTrustColumn.ColumnName, bolNegative)
            End Get

        End Property

        '''<summary>
        '''Gets or sets the value of the AV_CreEsteroC1 column.
        '''</summary>
        Public Property AV_CreEsteroC1 As Long
            Get
                ' The getter and setter of one amount must use the same column object. A copied
                ' block left pointing at the previous column would read one field and write
                ' another without any error.
                Return GetFieldlong(Me(dt760_072.AV_CreEsteroC1Column), dt760_072.AV_CreEsteroC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes a Long, so only whole numbers reach SetField through this
                ' property.
                SetField(Me(dt760_072.AV_CreEsteroC1Column), Value, dt760_072.AV_CreEsteroC1Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Gets the value of the AV_CreEsteroC1 column.
        '''</summary>
        Public ReadOnly Property AV_CreEsteroC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_CreEsteroC1Column), dt760_072.AV_CreEsteroC1Column.ColumnName, bolNegative)
            End Get

        End Property
        '''<summary>
        '''Gets or sets the value of the AV_CreEsteroTrust column.
        '''</summary>
        Public Property AV_CreEsteroTrust As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_CreEsteroTrustColumn), dt760_072.AV_CreEsteroTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.AV_CreEsteroTrustColumn), Value, dt760_072.AV_CreEsteroTrustColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Gets the value of the AV_CreEsteroTrust column.
        '''</summary>
        Public ReadOnly Property AV_CreEsteroTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_CreEsteroTrustColumn), dt760_072.AV_CreEsteroTrustColumn.ColumnName, bolNegative)
            End Get

        End Property

        '''<summary>
        '''Gets or sets the value of the AV_CreAltriC1 column.
        '''</summary>
        Public Property AV_CreAltriC1 As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_CreAltriC1Column), dt760_072.AV_CreAltriC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.AV_CreAltriC1Column), Value, dt760_072.AV_CreAltriC1Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Gets the value of the AV_CreAltriC1 column.
        '''</summary>
        Public ReadOnly Property AV_CreAltriC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_CreAltriC1Column), dt760_072.AV_CreAltriC1Column.ColumnName, bolNegative)
            End Get

        End Property
        '''<summary>
        '''Gets or sets the value of the AV_CreAltriTrust column.
        '''</summary>
        Public Property AV_CreAltriTrust As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_CreAltriTrustColumn), dt760_072.AV_CreAltriTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.AV_CreAltriTrustColumn), Value, dt760_072.AV_CreAltriTrustColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Gets the value of the AV_CreAltriTrust column.
        '''</summary>
        Public ReadOnly Property AV_CreAltriTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_CreAltriTrustColumn), dt760_072.AV_CreAltriTrustColumn.ColumnName, bolNegative)
            End Get

        End Property

        '''<summary>
        '''Gets or sets the value of the AV_RitC1 column.
        '''</summary>
        Public Property AV_RitC1 As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_RitC1Column), dt760_072.AV_RitC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.AV_RitC1Column), Value, dt760_072.AV_RitC1Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Gets the value of the AV_RitC1 column.
        '''</summary>
        Public ReadOnly Property AV_RitC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_RitC1Column), dt760_072.AV_RitC1Column.ColumnName, bolNegative)
            End Get

        End Property

        '''<summary>
        '''Gets or sets the value of the AV_RitTrust column.
        '''</summary>
        Public Property AV_RitTrust As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_RitTrustColumn), dt760_072.AV_RitTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.AV_RitTrustColumn), Value, dt760_072.AV_RitTrustColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Gets the value of the AV_RitTrust column with the sign option. It follows the same
        ''' pattern as the other readers: passing False matches the plain AV_RitTrust getter.
        ''' </summary>
        Public ReadOnly Property AV_RitTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_RitTrustColumn), dt760_072.AV_RitTrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Gets or sets the value of the AV_EccTrasC1 column.
        '''</summary>
        Public Property AV_EccTrasC1 As Long
            Get
                ' Every amount in this row is a 64-bit Long. A value outside Long's range cannot
                ' be produced by these getters without GetFieldlong converting or failing first.
                Return GetFieldlong(Me(dt760_072.AV_EccTrasC1Column), dt760_072.AV_EccTrasC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.AV_EccTrasC1Column), Value, dt760_072.AV_EccTrasC1Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Gets the value of the AV_EccTrasC1 column.
        '''</summary>
        Public ReadOnly Property AV_EccTrasC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_EccTrasC1Column), dt760_072.AV_EccTrasC1Column.ColumnName, bolNegative)
            End Get

        End Property
        '''<summary>
        '''Gets or sets the value of the AV_AccTrasC1 column.
        '''</summary>
        Public Property AV_AccTrasC1 As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_AccTrasC1Column), dt760_072.AV_AccTrasC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.AV_AccTrasC1Column), Value, dt760_072.AV_AccTrasC1Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Gets the value of the AV_AccTrasC1 column.
        '''</summary>
        Public ReadOnly Property AV_AccTrasC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_AccTrasC1Column), dt760_072.AV_AccTrasC1Column.ColumnName, bolNegative)
            End Get

        End Property
        '''<summary>
        '''Gets or sets the value of the AV_AccTrasTrust column.
        '''</summary>
        Public Property AV_AccTrasTrust As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_AccTrasTrustColumn), dt760_072.AV_AccTrasTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.AV_AccTrasTrustColumn), Value, dt760_072.AV_AccTrasTrustColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Gets the value of the AV_AccTrasTrust column.
        '''</summary>
        Public ReadOnly Property AV_AccTrasTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_AccTrasTrustColumn), dt760_072.AV_AccTrasTrustColumn.ColumnName, bolNegative)
            End Get

        End Property

        '''<summary>
        '''Gets or sets the value of the AV_ImpEstereC1 column.
        '''</summary>
        Public Property AV_ImpEstereC1 As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_ImpEstereC1Column), dt760_072.AV_ImpEstereC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.AV_ImpEstereC1Column), Value, dt760_072.AV_ImpEstereC1Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Gets the value of the AV_ImpEstereC1 column.
        '''</summary>
        Public ReadOnly Property AV_ImpEstereC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_ImpEstereC1Column), dt760_072.AV_ImpEstereC1Column.ColumnName, bolNegative)
            End Get

        End Property
        '''<summary>
        '''Gets or sets the value of the AV_ImpEstereTrust column.
        '''</summary>
        Public Property AV_ImpEstereTrust As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_ImpEstereTrustColumn), dt760_072.AV_ImpEstereTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.AV_ImpEstereTrustColumn), Value, dt760_072.AV_ImpEstereTrustColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Gets the value of the AV_ImpEstereTrust column.
        '''</summary>
        Public ReadOnly Property AV_ImpEstereTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_ImpEstereTrustColumn), dt760_072.AV_ImpEstereTrustColumn.ColumnName, bolNegative)
            End Get

        End Property

        '''<summary>
        '''Gets or sets the value of the AV_ImpSostC1 column.
        '''</summary>
        Public Property AV_ImpSostC1 As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_ImpSostC1Column), dt760_072.AV_ImpSostC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.AV_ImpSostC1Column), Value, dt760_072.AV_ImpSostC1Column.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Gets the value of the AV_ImpSostC1 column.
        '''</summary>
        Public ReadOnly Property AV_ImpSostC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_ImpSostC1Column), dt760_072.AV_ImpSostC1Column.ColumnName, bolNegative)
            End Get

        End Property
        '''<summary>
        '''Gets or sets the value of the AV_ImpSostTrust column.
        '''</summary>
        Public Property AV_ImpSostTrust As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_ImpSostTrustColumn), dt760_072.AV_ImpSostTrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.AV_ImpSostTrustColumn), Value, dt760_072.AV_ImpSostTrustColumn.ColumnName)
            End Set
        End Property
        '''<summary>
        '''Gets the value of the AV_ImpSostTrust column.
        '''</summary>
        Public ReadOnly Property AV_ImpSostTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.AV_ImpSostTrustColumn), dt760_072.AV_ImpSostTrustColumn.ColumnName, bolNegative)
            End Get

        End Property

        '''<summary>
        '''Gets or sets the value of the ProventiC1 column.
        '''</summary>
        Public Property ProventiC1 As Long
            Get
                Return GetFieldlong(Me(dt760_072.ProventiC1Column), dt760_072.ProventiC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.ProventiC1Column), Value, dt760_072.ProventiC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Gets the value of the ProventiC1 column with the sign option. Calls to ProventiC1 with
        ''' no argument resolve to the read/write property above, not to this overload.
        ''' </summary>
        Public ReadOnly Property ProventiC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.ProventiC1Column), dt760_072.ProventiC1Column.ColumnName, bolNegative)
            End Get

        End Property
        '''<summary>
        '''Gets or sets the value of the ProventiC2 column.
        '''</summary>
        Public Property ProventiC2 As Long
            Get
                Return GetFieldlong(Me(dt760_072.ProventiC2Column), dt760_072.ProventiC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.ProventiC2Column), Value, dt760_072.ProventiC2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Gets the value of the ProventiC2 column with the sign option. As with ProventiC1, the
        ''' parameterless form reads with False.
        ''' </summary>
        Public ReadOnly Property ProventiC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.ProventiC2Column), dt760_072.ProventiC2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Gets or sets the value of the PlusvNoIrap column.
        '''</summary>
        Public Property PlusvNoIrap As Long
            Get
                ' The PlusvNoIrap and PlusvPatr accessors keep the same three-part shape as the
                ' AV_ columns: a read with False, a write through SetField, and a read-only
                ' overload taking bolNegative.
                Return GetFieldlong(Me(dt760_072.PlusvNoIrapColumn), dt760_072.PlusvNoIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.PlusvNoIrapColumn), Value, dt760_072.PlusvNoIrapColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Gets the value of the PlusvNoIrap column with the sign option. Both overloads read the
        ''' same cell, so a True and a False call on an unchanged row differ only by what
        ''' GetFieldlong does with the flag.
        ''' </summary>
        Public ReadOnly Property PlusvNoIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.PlusvNoIrapColumn), dt760_072.PlusvNoIrapColumn.ColumnName, bolNegative)
            End Get

        End Property
        '''<summary>
        '''Gets or sets the value of the PlusvPatr column.
        '''</summary>
        Public Property PlusvPatr As Long
            Get
                Return GetFieldlong(Me(dt760_072.PlusvPatrColumn), dt760_072.PlusvPatrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.PlusvPatrColumn), Value, dt760_072.PlusvPatrColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Gets the value of the PlusvPatr column with the sign option. A new amount column added
        ''' to this row needs all three accessors, each passing bridator own column object to both
        ''' arguments of every call.
        ''' </summary>
        Public ReadOnly Property PlusvPatr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.PlusvPatrColumn), dt760_072.PlusvPatrColumn.ColumnName, bolNegative)
            End Get

        End Property

    End Class
End Class
