' Gives typed read and write access to the columns of one row of the dt760_003 table inside the
' ds760_003 data set, through a nested row class built on DataRowBase. Every accessor takes its
' column object from dt760_003, reads the stored value through the DataRow indexer, and passes
' that value and the column's name to a base helper: GetFieldlong for Long amounts, GetFieldString
' for text, and SetField for writes. Most Long amounts come as two overloads with the same name.
' The parameterless read-write form fixes the flag to False, while the read-only form forwards a
' bolNegative flag chosen by the caller. The class declares no fields of its own, so each accessor
' works only on the row's column values.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits DataSetBase

    Partial Public Class _760_003Row
        Inherits DataRowBase

        ''' <summary>
        ''' VarAumVal35 is read-only and requires the flag as an argument. The flag reaches
        ''' GetFieldlong unchanged, and there is no setter here that writes this column.
        ''' </summary>
        Public ReadOnly Property VarAumVal35(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer, so GetFieldlong receives the raw stored
                ' object, which may be DBNull, rather than a converted Long. Turning that object
                ' into a number is left entirely to the helper.
                Return Me.GetFieldlong(Me(dt760_003.VarAumVal35Column), dt760_003.VarAumVal35Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter of this read-write form always passes False, so reading Aum_RidSommaAlgCoop
        ''' makes the very same GetFieldlong call as Aum_RidSommaAlgCoop(False).
        ''' </summary>
        Public Property Aum_RidSommaAlgCoop() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.Aum_RidSommaAlgCoopColumn), dt760_003.Aum_RidSommaAlgCoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write goes through SetField with the column's current value and its name,
                ' rather than assigning Me(column) directly, so any write handling in DataRowBase
                ' applies to this column too.
                Me.SetField(Me(dt760_003.Aum_RidSommaAlgCoopColumn), value, dt760_003.Aum_RidSommaAlgCoopColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks the overload by argument count. row.Aum_RidSommaAlgCoop resolves to the
        ''' read-write property above, while row.Aum_RidSommaAlgCoop(True) resolves to this
        ''' read-only one, which cannot be the target of an assignment.
        ''' </summary>
        Public ReadOnly Property Aum_RidSommaAlgCoop(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.Aum_RidSommaAlgCoopColumn), dt760_003.Aum_RidSommaAlgCoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Dim_RidSommaAlgCoop repeats the Aum_RidSommaAlgCoop layout on its own column. The two
        ''' pairs share no code, so any change to column or flag handling in one pair must be copied
        ''' into the other by hand.
        ''' </summary>
        Public Property Dim_RidSommaAlgCoop() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.Dim_RidSommaAlgCoopColumn), dt760_003.Dim_RidSommaAlgCoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Each accessor names its column twice, once as the column object and once through
                ' ColumnName. If an edit makes the two point at different columns, the helper gets
                ' the value of one column together with the name of another.
                Me.SetField(Me(dt760_003.Dim_RidSommaAlgCoopColumn), value, dt760_003.Dim_RidSommaAlgCoopColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag-taking overload has no setter. Writes always go through the parameterless
        ''' Dim_RidSommaAlgCoop, whatever flag the readers use.
        ''' </summary>
        Public ReadOnly Property Dim_RidSommaAlgCoop(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.Dim_RidSommaAlgCoopColumn), dt760_003.Dim_RidSommaAlgCoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GetFieldString takes no sign flag, so a text column such as VarDimCod33 gets a single
        ''' read-write property and no overload taking a parameter.
        ''' </summary>
        Public Property VarDimCod33() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.VarDimCod33Column), dt760_003.VarDimCod33Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A code and bridator value share the numeric suffix, 33 here and 34 below. Keeping
                ' the suffixes in step is what ties each code to bridator amount.
                Me.SetField(Me(dt760_003.VarDimCod33Column), value, dt760_003.VarDimCod33Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-write pair matches VarDimCod33 by suffix. Its getter fixes the flag to False,
        ''' like the other parameterless Long getters.
        ''' </summary>
        Public Property VarDimVal33() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.VarDimVal33Column), dt760_003.VarDimVal33Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_003.VarDimVal33Column), value, dt760_003.VarDimVal33Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing False here returns the same as the parameterless VarDimVal33. Only a True
        ''' argument can make GetFieldlong treat the value differently.
        ''' </summary>
        Public ReadOnly Property VarDimVal33(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.VarDimVal33Column), dt760_003.VarDimVal33Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' VarDimCod34 repeats the VarDimCod33 layout on the _34 column objects. Nothing here
        ''' checks whether a code is present when its value is set, or the reverse.
        ''' </summary>
        Public Property VarDimCod34() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.VarDimCod34Column), dt760_003.VarDimCod34Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.VarDimCod34Column), value, dt760_003.VarDimCod34Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter passes False and the setter forwards the Long unchanged to SetField, the same
        ''' as for the _33 value.
        ''' </summary>
        Public Property VarDimVal34() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.VarDimVal34Column), dt760_003.VarDimVal34Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_003.VarDimVal34Column), value, dt760_003.VarDimVal34Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload lets a caller ask for the _34 value with a chosen flag. There is
        ''' no matching overload for the code column.
        ''' </summary>
        Public ReadOnly Property VarDimVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.VarDimVal34Column), dt760_003.VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The _c2 and _c4 suffixes are separate columns of the same item, each with bridator own
        ''' setter, so nothing in these accessors keeps the two consistent with each other.
        ''' </summary>
        Public Property FabbStrumImp_c2() As Long
            Get
                ' The c2 getter fixes the flag to False. Callers that need another flag use the
                ' overload below.
                Return Me.GetFieldlong(Me(dt760_003.FabbStrumImp_c2Column), dt760_003.FabbStrumImp_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_003.FabbStrumImp_c2Column), value, dt760_003.FabbStrumImp_c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same column and helper as the c2 getter above. The only difference is that bolNegative
        ''' comes from the caller.
        ''' </summary>
        Public ReadOnly Property FabbStrumImp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.FabbStrumImp_c2Column), dt760_003.FabbStrumImp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The c4 accessors index FabbStrumImp_c4Column in both getter and setter. Writing c4
        ''' leaves the c2 column untouched.
        ''' </summary>
        Public Property FabbStrumImp_c4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.FabbStrumImp_c4Column), dt760_003.FabbStrumImp_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_003.FabbStrumImp_c4Column), value, dt760_003.FabbStrumImp_c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload forwards bolNegative to GetFieldlong for the c4 column, mirroring the c2
        ''' overload.
        ''' </summary>
        Public ReadOnly Property FabbStrumImp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.FabbStrumImp_c4Column), dt760_003.FabbStrumImp_c4Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' AltriFabbImp has the same c2/c4 split and the same overload layout as FabbStrumImp, with
        ''' each property indexing its own column.
        ''' </summary>
        Public Property AltriFabbImp_c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.AltriFabbImp_c2Column), dt760_003.AltriFabbImp_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_003.AltriFabbImp_c2Column), value, dt760_003.AltriFabbImp_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriFabbImp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.AltriFabbImp_c2Column), dt760_003.AltriFabbImp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Setting c4 here writes only AltriFabbImp_c4Column. Any total across the columns is not
        ''' computed in this class.
        ''' </summary>
        Public Property AltriFabbImp_c4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.AltriFabbImp_c4Column), dt760_003.AltriFabbImp_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_003.AltriFabbImp_c4Column), value, dt760_003.AltriFabbImp_c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The last Long accessor in the row class. After it, every property is text read through
        ''' GetFieldString.
        ''' </summary>
        Public ReadOnly Property AltriFabbImp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_003.AltriFabbImp_c4Column), dt760_003.AltriFabbImp_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Incentive details repeat in numbered sets with suffixes _1, _2 and _3. Each property
        ''' indexes only columns with bridator own suffix, so adding a set means copying every
        ''' accessor and renaming both the column object and bridator ColumnName argument.
        ''' </summary>
        Public Property AgevTerrTipo_1() As String
            Get
                ' The first set's text accessors all go through GetFieldString and SetField. They
                ' have no flag and no overloads, so each field is a single read-write property.
                Return Me.GetFieldString(Me(dt760_003.AgevTerrTipo_1Column), dt760_003.AgevTerrTipo_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.AgevTerrTipo_1Column), value, dt760_003.AgevTerrTipo_1Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrStato_1() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.AgevTerrStato_1Column), dt760_003.AgevTerrStato_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.AgevTerrStato_1Column), value, dt760_003.AgevTerrStato_1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' AgevTerrAnnDecor_1 is kept as a String like the other fields of the set. Any parsing or
        ''' check of its content is up to the base helpers or the callers.
        ''' </summary>
        Public Property AgevTerrAnnDecor_1() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.AgevTerrAnnDecor_1Column), dt760_003.AgevTerrAnnDecor_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.AgevTerrAnnDecor_1Column), value, dt760_003.AgevTerrAnnDecor_1Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrAnnRich_1() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.AgevTerrAnnRich_1Column), dt760_003.AgevTerrAnnRich_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.AgevTerrAnnRich_1Column), value, dt760_003.AgevTerrAnnRich_1Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrPr_1() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.AgevTerrPr_1Column), dt760_003.AgevTerrPr_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.AgevTerrPr_1Column), value, dt760_003.AgevTerrPr_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The second set repeats the first set's properties, changing only the suffix on both the
        ''' column object and its ColumnName.
        ''' </summary>
        Public Property AgevTerrTipo_2() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.AgevTerrTipo_2Column), dt760_003.AgevTerrTipo_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.AgevTerrTipo_2Column), value, dt760_003.AgevTerrTipo_2Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrStato_2() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.AgevTerrStato_2Column), dt760_003.AgevTerrStato_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.AgevTerrStato_2Column), value, dt760_003.AgevTerrStato_2Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrAnnDecor_2() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.AgevTerrAnnDecor_2Column), dt760_003.AgevTerrAnnDecor_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.AgevTerrAnnDecor_2Column), value, dt760_003.AgevTerrAnnDecor_2Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrAnnRich_2() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.AgevTerrAnnRich_2Column), dt760_003.AgevTerrAnnRich_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.AgevTerrAnnRich_2Column), value, dt760_003.AgevTerrAnnRich_2Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrPr_2() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.AgevTerrPr_2Column), dt760_003.AgevTerrPr_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.AgevTerrPr_2Column), value, dt760_003.AgevTerrPr_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The third set uses the _3 column objects in the same way. A mismatched suffix in any one
        ''' line would read or write a column from a different set.
        ''' </summary>
        Public Property AgevTerrTipo_3() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.AgevTerrTipo_3Column), dt760_003.AgevTerrTipo_3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.AgevTerrTipo_3Column), value, dt760_003.AgevTerrTipo_3Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrStato_3() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.AgevTerrStato_3Column), dt760_003.AgevTerrStato_3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.AgevTerrStato_3Column), value, dt760_003.AgevTerrStato_3Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrAnnDecor_3() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.AgevTerrAnnDecor_3Column), dt760_003.AgevTerrAnnDecor_3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.AgevTerrAnnDecor_3Column), value, dt760_003.AgevTerrAnnDecor_3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every accessor in this class, it reads and writes only the column named by its own
        ''' suffix and leaves the other sets unchanged.
        ''' </summary>
        Public Property AgevTerrAnnRich_3() As String
            Get
                Return Me.GetFieldString(Me(dt760_003.AgevTerrAnnRich_3Column), dt760_003.AgevTerrAnnRich_3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_003.AgevTerrAnnRich_3Column), value, dt760_003.AgevTerrAnnRich_3Column.ColumnName)
            End Set
        End Property

    End Class

End Class
