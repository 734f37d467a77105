' Exposes the columns of one row of the dt760_199 table as typed properties on a nested row class
' that extends the framework's DataRowBase. Every getter indexes the row with a column object
' taken from dt760_199 and hands that value, plus the column's name, to a base-class reader chosen
' by the property type: GetFieldShort, GetFieldlong or GetFieldString. Every setter passes the
' same indexed value, the new value and the column name to SetField. Any conversion, empty-value
' handling or change tracking is therefore decided by the base class rather than here. The S153
' and S154 groups share the same nine-field shape, while S152TotDet65 alone adds a read-only
' overload that takes a flag.
Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
#Region "S151OrdImm"
        ''' <summary>
        ''' Short-typed column. The getter does no conversion of its own: it relies on GetFieldShort
        ''' to turn whatever the row holds for this column into a Short. The column's name is passed
        ''' alongside so the helper has it without going back to the column object.
        ''' </summary>
        Public Property S151OrdImm() As Short
            Get
                ' The column object is fetched from dt760_199 on every read and used twice: once
                ' to index the row for the raw value, once for its ColumnName.
                Return Me.GetFieldShort(Me(dt760_199.S151OrdImmColumn), dt760_199.S151OrdImmColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' SetField receives three things: the value currently stored for this column, the
                ' new value and the column name. Comparing, converting or marking the row as
                ' changed is therefore up to SetField.
                Me.SetField(Me(dt760_199.S151OrdImmColumn), value, dt760_199.S151OrdImmColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S152TotDet65"
        ''' <summary>
        ''' Long-typed column with two readers. This parameterless property is the only way to write
        ''' the column, because the overload below is ReadOnly.
        ''' </summary>
        Public Property S152TotDet65() As Long
            Get
                ' The parameterless getter always passes False as the third argument. The only way
                ' to get GetFieldlong's other behaviour is the overload that takes bolNegative.
                Return Me.GetFieldlong(Me(dt760_199.S152TotDet65Column), dt760_199.S152TotDet65Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter does not consult the flag at all. The same SetField call is used
                ' whether values are later read with True or False.
                Me.SetField(Me(dt760_199.S152TotDet65Column), value, dt760_199.S152TotDet65Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that differs from the property above only in the Boolean forwarded to
        ''' GetFieldlong. S152TotDet65(False) yields exactly what S152TotDet65 yields.
        ''' </summary>
        Public ReadOnly Property S152TotDet65(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative goes to GetFieldlong unchanged. Whatever it changes in the returned
                ' Long is decided there, not in this row class.
                Return Me.GetFieldlong(Me(dt760_199.S152TotDet65Column), dt760_199.S152TotDet65Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "S153OrdImm"
        ''' <summary>
        ''' First of the nine S153 properties. The S154 group below repeats the same names with the
        ''' same types: Short for OrdImm and TU, and String for Condominio, CodCom, SezUrb, Foglio,
        ''' Part1, Part2 and Sub. A change to one group's column set usually needs the same change
        ''' in the other.
        ''' </summary>
        Public Property S153OrdImm() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_199.S153OrdImmColumn), dt760_199.S153OrdImmColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_199.S153OrdImmColumn), value, dt760_199.S153OrdImmColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S153Condominio"
        ''' <summary>
        ''' String-typed column. The reader is GetFieldString, so the string returned for a missing
        ''' or empty value is whatever that helper produces.
        ''' </summary>
        Public Property S153Condominio() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S153CondominioColumn), dt760_199.S153CondominioColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S153CondominioColumn), value, dt760_199.S153CondominioColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S153CodCom"
        Public Property S153CodCom() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S153CodComColumn), dt760_199.S153CodComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S153CodComColumn), value, dt760_199.S153CodComColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S153TU"
        ''' <summary>
        ''' Read as Short, unlike its String neighbours in this group. Values are funnelled through
        ''' GetFieldShort and must fit the Short range on the way in, since the setter only accepts
        ''' a Short.
        ''' </summary>
        Public Property S153TU() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_199.S153TUColumn), dt760_199.S153TUColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_199.S153TUColumn), value, dt760_199.S153TUColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S153SezUrb"
        ''' <summary>
        ''' String-typed column read through GetFieldString and written through SetField with the
        ''' current value and the column name.
        ''' </summary>
        Public Property S153SezUrb() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S153SezUrbColumn), dt760_199.S153SezUrbColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S153SezUrbColumn), value, dt760_199.S153SezUrbColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S153Foglio"
        Public Property S153Foglio() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S153FoglioColumn), dt760_199.S153FoglioColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S153FoglioColumn), value, dt760_199.S153FoglioColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S153Part1"
        Public Property S153Part1() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S153Part1Column), dt760_199.S153Part1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S153Part1Column), value, dt760_199.S153Part1Column.ColumnName)
            End Set
        End Property
#End Region
#Region "S153Part2"
        Public Property S153Part2() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S153Part2Column), dt760_199.S153Part2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S153Part2Column), value, dt760_199.S153Part2Column.ColumnName)
            End Set
        End Property
#End Region
#Region "S153Sub"
        Public Property S153Sub() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S153SubColumn), dt760_199.S153SubColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S153SubColumn), value, dt760_199.S153SubColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S154OrdImm"
        ''' <summary>
        ''' Start of the S154 group, a member-by-member copy of the S153 pattern. Each property
        ''' points at its own S154 column on dt760_199.
        ''' </summary>
        Public Property S154OrdImm() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_199.S154OrdImmColumn), dt760_199.S154OrdImmColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_199.S154OrdImmColumn), value, dt760_199.S154OrdImmColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S154Condominio"
        ''' <summary>
        ''' String column of the S154 group, read and written exactly like S153Condominio but
        ''' against the S154 column.
        ''' </summary>
        Public Property S154Condominio() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S154CondominioColumn), dt760_199.S154CondominioColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S154CondominioColumn), value, dt760_199.S154CondominioColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S154CodCom"
        Public Property S154CodCom() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S154CodComColumn), dt760_199.S154CodComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S154CodComColumn), value, dt760_199.S154CodComColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S154TU"
        ''' <summary>
        ''' Short column of the S154 group. As with S153TU, only Short values can be assigned.
        ''' </summary>
        Public Property S154TU() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_199.S154TUColumn), dt760_199.S154TUColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_199.S154TUColumn), value, dt760_199.S154TUColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S154SezUrb"
        Public Property S154SezUrb() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S154SezUrbColumn), dt760_199.S154SezUrbColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S154SezUrbColumn), value, dt760_199.S154SezUrbColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S154Foglio"
        Public Property S154Foglio() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S154FoglioColumn), dt760_199.S154FoglioColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S154FoglioColumn), value, dt760_199.S154FoglioColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S154Part1"
        Public Property S154Part1() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S154Part1Column), dt760_199.S154Part1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S154Part1Column), value, dt760_199.S154Part1Column.ColumnName)
            End Set
        End Property
#End Region
#Region "S154Part2"
        Public Property S154Part2() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S154Part2Column), dt760_199.S154Part2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S154Part2Column), value, dt760_199.S154Part2Column.ColumnName)
            End Set
        End Property
#End Region
#Region "S154Sub"
        Public Property S154Sub() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S154SubColumn), dt760_199.S154SubColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Me.dt760_199 here and the unqualified dt760_199 elsewhere name the same member.
                ' The indexed value and the column name therefore both come from the same S154Sub
                ' column.
                Me.SetField(Me(Me.dt760_199.S154SubColumn), value, dt760_199.S154SubColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S155OrdImm"
        ''' <summary>
        ''' Start of the S155 group, whose shape differs from S153 and S154. After OrdImm and
        ''' Condominio it holds Data, Serie, Numero and Sottonumero, then four fields suffixed _Acc.
        ''' </summary>
        Public Property S155OrdImm() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_199.S155OrdImmColumn), dt760_199.S155OrdImmColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_199.S155OrdImmColumn), value, dt760_199.S155OrdImmColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S155Condominio"
        Public Property S155Condominio() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S155CondominioColumn), dt760_199.S155CondominioColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S155CondominioColumn), value, dt760_199.S155CondominioColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S155Data"
        ''' <summary>
        ''' Exposed as String, not as a date type. No parsing or formatting happens in this
        ''' property; whatever text the column holds is returned as GetFieldString yields it.
        ''' </summary>
        Public Property S155Data() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S155DataColumn), dt760_199.S155DataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S155DataColumn), value, dt760_199.S155DataColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S155Serie"
        ''' <summary>
        ''' The only Short in the S155 group besides OrdImm. Assignments are limited to the Short
        ''' range.
        ''' </summary>
        Public Property S155Serie() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_199.S155SerieColumn), dt760_199.S155SerieColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_199.S155SerieColumn), value, dt760_199.S155SerieColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S155Numero"
        ''' <summary>
        ''' Kept as String even though the name suggests a number, so any leading characters or
        ''' non-digit content pass through untouched by this class.
        ''' </summary>
        Public Property S155Numero() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S155NumeroColumn), dt760_199.S155NumeroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S155NumeroColumn), value, dt760_199.S155NumeroColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S155Sottonumero"
        Public Property S155Sottonumero() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S155SottonumeroColumn), dt760_199.S155SottonumeroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S155SottonumeroColumn), value, dt760_199.S155SottonumeroColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S155CodUff_Acc"
        ''' <summary>
        ''' First of the _Acc fields. Like the others in the group, it is a String column read
        ''' through GetFieldString.
        ''' </summary>
        Public Property S155CodUff_Acc() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S155CodUff_AccColumn), dt760_199.S155CodUff_AccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S155CodUff_AccColumn), value, dt760_199.S155CodUff_AccColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S155Data_Acc"
        ''' <summary>
        ''' String, like S155Data. Neither value is converted to a date here.
        ''' </summary>
        Public Property S155Data_Acc() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S155Data_AccColumn), dt760_199.S155Data_AccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S155Data_AccColumn), value, dt760_199.S155Data_AccColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S155Numero_Acc"
        Public Property S155Numero_Acc() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S155Numero_AccColumn), dt760_199.S155Numero_AccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Written through Me.dt760_199, which resolves to the same member as the
                ' unqualified form used in the getter above.
                Me.SetField(Me(Me.dt760_199.S155Numero_AccColumn), value, dt760_199.S155Numero_AccColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "S155ProFis_Acc"
        ''' <summary>
        ''' Last property of the row class. It follows the same String read and write pattern as the
        ''' rest of the _Acc fields.
        ''' </summary>
        Public Property S155ProFis_Acc() As String
            Get
                Return Me.GetFieldString(Me(dt760_199.S155ProFis_AccColumn), dt760_199.S155ProFis_AccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_199.S155ProFis_AccColumn), value, dt760_199.S155ProFis_AccColumn.ColumnName)
            End Set
        End Property
#End Region
    End Class ' _760_199Row
End Class
