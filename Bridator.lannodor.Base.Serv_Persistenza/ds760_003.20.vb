' Typed accessors for one row of the 760_003 table. Each Long field gets a read-write property and
' a read-only overload of the same name that takes a Boolean, while the one Short field gets only
' a read-write property. Every getter reads the row through its DataColumn handle from dt760_003
' and passes the raw value and the column's name to GetFieldlong or GetFieldShort. Every setter
' passes the column's present value, the new value and the name to SetField. No property reads
' another, so they can be used in any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' AV_AccTrasC2 sets the pattern that every Long field below repeats. VB picks the overload
        ''' by argument list, so row.AV_AccTrasC2 reads with False, while row.AV_AccTrasC2(True)
        ''' reads with True.
        ''' </summary>
        Public Property AV_AccTrasC2() As Long
            Get
                ' Me(column) is the DataRow indexer, so the value comes from the row's default
                ' version. The column name is a separate argument, taken from the same handle.
                Return GetFieldlong(Me(dt760_003.AV_AccTrasC2Column), dt760_003.AV_AccTrasC2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The field's present value is evaluated and passed first, then the new value, so
                ' SetField has both when it is called.
                SetField(Me(dt760_003.AV_AccTrasC2Column), value, dt760_003.AV_AccTrasC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is ReadOnly, so writes to this column go only through the parameterless
        ''' property above.
        ''' </summary>
        Public ReadOnly Property AV_AccTrasC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.AV_AccTrasC2Column), dt760_003.AV_AccTrasC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This has the same shape as AV_AccTrasC2 but is bound to AV_EccTrasTrustColumn. When
        ''' copying a block for a new field, change every column reference in each accessor
        ''' together, or the value and the name handed to the helper will belong to different
        ''' columns.
        ''' </summary>
        Public Property AV_EccTrasTrust() As Long
            Get
                Return GetFieldlong(Me(dt760_003.AV_EccTrasTrustColumn), dt760_003.AV_EccTrasTrustColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.AV_EccTrasTrustColumn), value, dt760_003.AV_EccTrasTrustColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is forwarded unchanged; the False in the parameterless getter is the only
        ''' default chosen for this field.
        ''' </summary>
        Public ReadOnly Property AV_EccTrasTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.AV_EccTrasTrustColumn), dt760_003.AV_EccTrasTrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column names differ only by a prefix from ProvEse_c1Ires, so check that each
        ''' property keeps bridator own column when editing.
        ''' </summary>
        Public Property ErogLib_c1Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_003.ErogLib_c1IresColumn), dt760_003.ErogLib_c1IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ErogLib_c1IresColumn), value, dt760_003.ErogLib_c1IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLib_c1Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.ErogLib_c1IresColumn), dt760_003.ErogLib_c1IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ProvEse_c1Ires() As Long
            Get
                ' This is a separate column from ErogLib_c1Ires, so a value written through one
                ' property is not visible through the other.
                Return GetFieldlong(Me(dt760_003.ProvEse_c1IresColumn), dt760_003.ProvEse_c1IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ProvEse_c1IresColumn), value, dt760_003.ProvEse_c1IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProvEse_c1Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.ProvEse_c1IresColumn), dt760_003.ProvEse_c1IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdTrasfLimIres and PerdTrasfPienaIres hold independent values; neither property
        ''' limits, sums or compares against the other.
        ''' </summary>
        Public Property PerdTrasfLimIres() As Long
            Get
                Return GetFieldlong(Me(dt760_003.PerdTrasfLimIresColumn), dt760_003.PerdTrasfLimIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.PerdTrasfLimIresColumn), value, dt760_003.PerdTrasfLimIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdTrasfLimIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.PerdTrasfLimIresColumn), dt760_003.PerdTrasfLimIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdTrasfPienaIres() As Long
            Get
                Return GetFieldlong(Me(dt760_003.PerdTrasfPienaIresColumn), dt760_003.PerdTrasfPienaIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.PerdTrasfPienaIresColumn), value, dt760_003.PerdTrasfPienaIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdTrasfPienaIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.PerdTrasfPienaIresColumn), dt760_003.PerdTrasfPienaIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long is a 64-bit signed integer in VB, so each amount field here can hold roughly plus
        ''' or minus 9.2 quintillion. The Short field ProvenienzaBil further down is limited to
        ''' -32768 to 32767.
        ''' </summary>
        Public Property ACE_SPIres() As Long
            Get
                Return GetFieldlong(Me(dt760_003.ACE_SPIresColumn), dt760_003.ACE_SPIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ACE_SPIresColumn), value, dt760_003.ACE_SPIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ACE_SPIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.ACE_SPIresColumn), dt760_003.ACE_SPIresColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' ConiugalePFIres and ReddImprPFIres are read and written separately; setting one leaves
        ''' the other's column as it was.
        ''' </summary>
        Public Property ConiugalePFIres() As Long
            Get
                Return GetFieldlong(Me(dt760_003.ConiugalePFIresColumn), dt760_003.ConiugalePFIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ConiugalePFIresColumn), value, dt760_003.ConiugalePFIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ConiugalePFIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.ConiugalePFIresColumn), dt760_003.ConiugalePFIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddImprPFIres() As Long
            Get
                Return GetFieldlong(Me(dt760_003.ReddImprPFIresColumn), dt760_003.ReddImprPFIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ReddImprPFIresColumn), value, dt760_003.ReddImprPFIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddImprPFIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.ReddImprPFIresColumn), dt760_003.ReddImprPFIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ConReddMinIres and ImprReddMinIres share a suffix, and each accessor is tied to exactly
        ''' one column handle. Swapping the two handles while editing would silently exchange the
        ''' values the properties report.
        ''' </summary>
        Public Property ConReddMinIres() As Long
            Get
                Return GetFieldlong(Me(dt760_003.ConReddMinIresColumn), dt760_003.ConReddMinIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ConReddMinIresColumn), value, dt760_003.ConReddMinIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ConReddMinIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.ConReddMinIresColumn), dt760_003.ConReddMinIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImprReddMinIres() As Long
            Get
                Return GetFieldlong(Me(dt760_003.ImprReddMinIresColumn), dt760_003.ImprReddMinIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ImprReddMinIresColumn), value, dt760_003.ImprReddMinIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImprReddMinIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.ImprReddMinIresColumn), dt760_003.ImprReddMinIresColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' With Option Strict Off at the top of the file, any conversion of the indexer's Object
        ''' result to a helper parameter can happen implicitly. A type mismatch here therefore
        ''' surfaces at run time rather than at compile time.
        ''' </summary>
        Public Property ConPerdNoCompIres() As Long
            Get
                Return GetFieldlong(Me(dt760_003.ConPerdNoCompIresColumn), dt760_003.ConPerdNoCompIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ConPerdNoCompIresColumn), value, dt760_003.ConPerdNoCompIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ConPerdNoCompIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.ConPerdNoCompIresColumn), dt760_003.ConPerdNoCompIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpPerdNoCompIres() As Long
            Get
                Return GetFieldlong(Me(dt760_003.ImpPerdNoCompIresColumn), dt760_003.ImpPerdNoCompIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.ImpPerdNoCompIresColumn), value, dt760_003.ImpPerdNoCompIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpPerdNoCompIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.ImpPerdNoCompIresColumn), dt760_003.ImpPerdNoCompIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerditePrecIres is read and written only through bridator own column. Nothing here derives it
        ''' from the other loss fields.
        ''' </summary>
        Public Property PerditePrecIres() As Long
            Get
                Return GetFieldlong(Me(dt760_003.PerditePrecIresColumn), dt760_003.PerditePrecIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.PerditePrecIresColumn), value, dt760_003.PerditePrecIresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every Boolean overload in this class, this one only reads; no accessor stores a
        ''' value with bolNegative set.
        ''' </summary>
        Public ReadOnly Property PerditePrecIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.PerditePrecIresColumn), dt760_003.PerditePrecIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ProvenienzaBil is the only Short field and has no Boolean overload. GetFieldShort is
        ''' called with just the value and the column name.
        ''' </summary>
        Public Property ProvenienzaBil() As Short
            Get
                Return GetFieldShort(Me(dt760_003.ProvenienzaBilColumn), dt760_003.ProvenienzaBilColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' value is a Short, so wider integers must be narrowed to reach this setter. Under
                ' Option Strict Off that narrowing can happen implicitly; for example, 40000 would
                ' raise an overflow at run time.
                SetField(Me(dt760_003.ProvenienzaBilColumn), value, dt760_003.ProvenienzaBilColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The BILANCI_ fields after ProvenienzaBil go back to plain Long columns, each with the
        ''' usual read-write and read-only pair.
        ''' </summary>
        Public Property BILANCI_Ric85() As Long
            Get
                Return GetFieldlong(Me(dt760_003.BILANCI_Ric85Column), dt760_003.BILANCI_Ric85Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.BILANCI_Ric85Column), value, dt760_003.BILANCI_Ric85Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_Ric85(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.BILANCI_Ric85Column), dt760_003.BILANCI_Ric85Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BILANCI_Ric and BILANCI_Ric85 are distinct columns, and nothing here derives one from
        ''' the other. For example, setting BILANCI_Ric to 1000 leaves BILANCI_Ric85 unchanged.
        ''' </summary>
        Public Property BILANCI_Ric() As Long
            Get
                Return GetFieldlong(Me(dt760_003.BILANCI_RicColumn), dt760_003.BILANCI_RicColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.BILANCI_RicColumn), value, dt760_003.BILANCI_RicColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_Ric(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.BILANCI_RicColumn), dt760_003.BILANCI_RicColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BILANCI_CostiDip is not added into BILANCI_Costi by these accessors; the two are stored
        ''' as independent values.
        ''' </summary>
        Public Property BILANCI_CostiDip() As Long
            Get
                Return GetFieldlong(Me(dt760_003.BILANCI_CostiDipColumn), dt760_003.BILANCI_CostiDipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.BILANCI_CostiDipColumn), value, dt760_003.BILANCI_CostiDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_CostiDip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.BILANCI_CostiDipColumn), dt760_003.BILANCI_CostiDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_Costi() As Long
            Get
                Return GetFieldlong(Me(dt760_003.BILANCI_CostiColumn), dt760_003.BILANCI_CostiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.BILANCI_CostiColumn), value, dt760_003.BILANCI_CostiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last accessor in the row class. A field following the pattern needs both the
        ''' read-write property and a Boolean overload like this one, each pointing at the same
        ''' column handle on dt760_003.
        ''' </summary>
        Public ReadOnly Property BILANCI_Costi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.BILANCI_CostiColumn), dt760_003.BILANCI_CostiColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
