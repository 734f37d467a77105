' Gives typed, per-column access to one row of the 760_241 table inside the ds760_241 data set.
' Fifteen Long amount columns each get a read-write property plus a read-only overload that takes
' a Boolean. Three Sys_ columns get plain String or Integer properties. Each getter hands the
' row's current cell and the column name to a base-class reader (GetFieldlong, GetFieldString or
' GetFieldInt). Each setter hands the current cell, the new value and the column name to SetField,
' so any conversion or change handling is left to those inherited helpers. Option Strict Off lets
' the Object returned by the row indexer be passed to these helpers with implicit runtime
' conversion.
Option Strict Off
Option Explicit On

Partial Public Class ds760_241
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_241Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Read-write view of the ImpReddImpon_P column. Its getter always passes False as the
        ''' flag, so it makes the same call as the one-argument overload below when that overload is
        ''' given False.
        ''' </summary>
        Public Property ImpReddImpon_P() As Long
            Get
                ' Me(column) is the DataRow indexer and returns the cell's current value as
                ' Object, which can be DBNull for a cell that has never been set. Turning that
                ' Object into a Long is left to GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_241.ImpReddImpon_PColumn), dt760_241.ImpReddImpon_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The cell's current value is passed first, next to the new Value, so SetField
                ' receives the old value, the new value and the column name in a single call.
                Me.SetField(Me(Me.dt760_241.ImpReddImpon_PColumn), Value, Me.dt760_241.ImpReddImpon_PColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so the flag only affects what is read, and values are
        ''' always stored through the parameterless property. If True returns the amount with bridator
        ''' sign reversed, writing that result back through the setter stores the flipped sign. For
        ''' example, a stored 1500 read as -1500 and assigned back would be kept as -1500.
        ''' </summary>
        Public ReadOnly Property ImpReddImpon_P(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative goes through unchanged as GetFieldlong's third argument. Passing
                ' False here gives exactly the call the parameterless getter makes.
                Return Me.GetFieldlong(Me(dt760_241.ImpReddImpon_PColumn), dt760_241.ImpReddImpon_PColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' DetrazImp_P follows the same pair pattern. This property reads with the flag fixed at
        ''' False and writes through SetField.
        ''' </summary>
        Public Property DetrazImp_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.DetrazImp_PColumn), dt760_241.DetrazImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_241.DetrazImp_PColumn), Value, Me.dt760_241.DetrazImp_PColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic tells the two DetrazImp_P properties apart only by the Boolean parameter.
        ''' DetrazImp_P with no argument and DetrazImp_P(False) read the same way, while
        ''' DetrazImp_P(True) can only be read, never assigned.
        ''' </summary>
        Public ReadOnly Property DetrazImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.DetrazImp_PColumn), dt760_241.DetrazImp_PColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' The write path for ImpNetta_P stores Value as given. No flag is involved when setting,
        ''' whatever flag a caller used when reading.
        ''' </summary>
        Public Property ImpNetta_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.ImpNetta_PColumn), dt760_241.ImpNetta_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_241.ImpNetta_PColumn), Value, Me.dt760_241.ImpNetta_PColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only companion of ImpNetta_P. The caller chooses the third argument of GetFieldlong
        ''' instead of it being fixed at False.
        ''' </summary>
        Public ReadOnly Property ImpNetta_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.ImpNetta_PColumn), dt760_241.ImpNetta_PColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' AltCredImp_P reads and writes the AltCredImp_P column of the same table, through the
        ''' same column object on both paths.
        ''' </summary>
        Public Property AltCredImp_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.AltCredImp_PColumn), dt760_241.AltCredImp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_241.AltCredImp_PColumn), Value, Me.dt760_241.AltCredImp_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltCredImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.AltCredImp_PColumn), dt760_241.AltCredImp_PColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' RitTot_P holds a Long, so any fractional amount has to be converted before it reaches
        ''' this setter.
        ''' </summary>
        Public Property RitTot_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.RitTot_PColumn), dt760_241.RitTot_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField is the only write route for this column in this class. Writing straight
                ' through Me(column) would not pass through SetField.
                Me.SetField(Me(Me.dt760_241.RitTot_PColumn), Value, Me.dt760_241.RitTot_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitTot_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.RitTot_PColumn), dt760_241.RitTot_PColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Ires_P is a plain Long property over its column. The flagged overload below is the only
        ''' way to ask GetFieldlong for a read with the flag set to True.
        ''' </summary>
        Public Property Ires_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.Ires_PColumn), dt760_241.Ires_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_241.Ires_PColumn), Value, Me.dt760_241.Ires_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ires_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.Ires_PColumn), dt760_241.Ires_PColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' CredAttrSocGrup_P follows the same getter and setter pair as the other amounts, keyed by
        ''' CredAttrSocGrup_PColumn on both paths.
        ''' </summary>
        Public Property CredAttrSocGrup_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CredAttrSocGrup_PColumn), dt760_241.CredAttrSocGrup_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_241.CredAttrSocGrup_PColumn), Value, Me.dt760_241.CredAttrSocGrup_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredAttrSocGrup_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CredAttrSocGrup_PColumn), dt760_241.CredAttrSocGrup_PColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' For EccPrecDic_P, the getter indexes the row through dt760_241 while the setter uses
        ''' Me.dt760_241. Both name the same member, so they reach the same column.
        ''' </summary>
        Public Property EccPrecDic_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.EccPrecDic_PColumn), dt760_241.EccPrecDic_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_241.EccPrecDic_PColumn), Value, Me.dt760_241.EccPrecDic_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccPrecDic_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.EccPrecDic_PColumn), dt760_241.EccPrecDic_PColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' EccCompF24_P reads with the flag fixed at False.
        ''' </summary>
        Public Property EccCompF24_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.EccCompF24_PColumn), dt760_241.EccCompF24_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The new Value is handed over as a Long. Narrowing it to the column's storage
                ' type, if needed, happens inside SetField or the DataRow.
                Me.SetField(Me(Me.dt760_241.EccCompF24_PColumn), Value, Me.dt760_241.EccCompF24_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccCompF24_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.EccCompF24_PColumn), dt760_241.EccCompF24_PColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' AccEcc_P stores and returns one Long amount per row.
        ''' </summary>
        Public Property AccEcc_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.AccEcc_PColumn), dt760_241.AccEcc_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_241.AccEcc_PColumn), Value, Me.dt760_241.AccEcc_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccEcc_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.AccEcc_PColumn), dt760_241.AccEcc_PColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' IresDeb_P and IresCre_P below are independent columns. Setting one does not touch the
        ''' other in this class.
        ''' </summary>
        Public Property IresDeb_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.IresDeb_PColumn), dt760_241.IresDeb_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_241.IresDeb_PColumn), Value, Me.dt760_241.IresDeb_PColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag only shapes the value returned. The stored IresDeb_P cell is left as it is.
        ''' </summary>
        Public ReadOnly Property IresDeb_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.IresDeb_PColumn), dt760_241.IresDeb_PColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property IresCre_P() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.IresCre_PColumn), dt760_241.IresCre_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_241.IresCre_PColumn), Value, Me.dt760_241.IresCre_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IresCre_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.IresCre_PColumn), dt760_241.IresCre_PColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' CN10AlloggiSoc has no _P suffix, but it uses the same Long reader and writer pattern as
        ''' the _P amounts.
        ''' </summary>
        Public Property CN10AlloggiSoc() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN10AlloggiSocColumn), dt760_241.CN10AlloggiSocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_241.CN10AlloggiSocColumn), Value, Me.dt760_241.CN10AlloggiSocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN10AlloggiSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN10AlloggiSocColumn), dt760_241.CN10AlloggiSocColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' CN10AlloggiSoc_Ires is a separate column from CN10AlloggiSoc. Assigning one property
        ''' leaves the other unchanged.
        ''' </summary>
        Public Property CN10AlloggiSoc_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN10AlloggiSoc_IresColumn), dt760_241.CN10AlloggiSoc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_241.CN10AlloggiSoc_IresColumn), Value, Me.dt760_241.CN10AlloggiSoc_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN10AlloggiSoc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN10AlloggiSoc_IresColumn), dt760_241.CN10AlloggiSoc_IresColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' CN10Abruzzo_Ires is the last Long amount with a flagged read-only overload. The Sys_
        ''' columns that follow have none.
        ''' </summary>
        Public Property CN10Abruzzo_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN10Abruzzo_IresColumn), dt760_241.CN10Abruzzo_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_241.CN10Abruzzo_IresColumn), Value, Me.dt760_241.CN10Abruzzo_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CN10Abruzzo_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_241.CN10Abruzzo_IresColumn), dt760_241.CN10Abruzzo_IresColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Sys_NumArc is read through GetFieldString, which takes no flag, unlike the Long readers.
        ''' So this column has a single property and no overload.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_241.Sys_NumArcColumn), dt760_241.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_241.Sys_NumArcColumn), Value, Me.dt760_241.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Sys_Identity is typed Integer and read through GetFieldInt. It is narrower than the Long
        ''' amount properties, so values beyond the Integer range cannot be set through it.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_241.Sys_IdentityColumn), dt760_241.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_241.Sys_IdentityColumn), Value, Me.dt760_241.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Sys_NumDic uses the same Integer reader and SetField path as Sys_Identity, keyed by its
        ''' own column.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_241.Sys_NumDicColumn), dt760_241.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_241.Sys_NumDicColumn), Value, Me.dt760_241.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
