Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_180
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_180Row
        Inherits DataRowBase

#Region " Methods "

#Region " Column Accessors "

        ''' <summary>
        ''' Reads the Z16 rate column through the flag overload. The flag goes to GetFieldDec
        ''' unchanged, so that helper alone decides what True or False does to the result. Unlike
        ''' the Z21 and Z22 rates, this rate is a Decimal.
        ''' </summary>
        Public ReadOnly Property Z16_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Me(column) is the DataRow indexer that takes a DataColumn object, so it reads
                ' this row's current value for that column. It raises an ArgumentException if the
                ' column belongs to a different table. The column's name is passed in as a
                ' separate argument.
                Return GetFieldDec(Me(dt760_180.Z16_AliColumn), dt760_180.Z16_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each form line has a Somme, a rate and a Riten column that share the same number prefix.
        ''' When adding a line, repeat all three sets of accessors so the prefixes stay in step with
        ''' the table's columns.
        ''' </summary>
        Public Property Z16_Riten() As Decimal
            Get
                ' The plain getter always passes False. Callers that need the negative-sign
                ' reading must use the overload and pass True.
                Return GetFieldDec(Me(dt760_180.Z16_RitenColumn), dt760_180.Z16_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writes go only through SetField with the column name. There is no setter on the
                ' bolNegative overloads, so a value read with the sign option is never written
                ' back by this class.
                SetField(Me(dt760_180.Z16_RitenColumn), Value, dt760_180.Z16_RitenColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each Decimal column comes in two forms. One is a read-write property with no argument,
        ''' and the other is a read-only overload that takes bolNegative. VB picks the overload by
        ''' whether an argument is passed, so Z16_Riten and Z16_Riten(False) read the column the
        ''' same way.
        ''' </summary>
        Public ReadOnly Property Z16_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z16_RitenColumn), dt760_180.Z16_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Z17 starts a full set of three Decimal columns, Somme, Ali and Riten. Each has a
        ''' read-write property and a read-only flag overload, so the line has six members, and this
        ''' pattern repeats through Z20.
        ''' </summary>
        Public Property Z17_Somme() As Decimal
            Get
                ' A DBNull cell is passed to GetFieldDec as it stands, so that helper decides what
                ' a caller sees for an empty cell, not this property.
                Return GetFieldDec(Me(dt760_180.Z17_SommeColumn), dt760_180.Z17_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter hands SetField the cell's current value, the new Value and the column
                ' name. No validation, rounding or sign change happens at this level, so a value
                ' such as -12.50 is passed on exactly as given.
                SetField(Me(dt760_180.Z17_SommeColumn), Value, dt760_180.Z17_SommeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload differs from the plain getter only in the flag it forwards. Keep both
        ''' reading the same column, or the two forms of Z17_Somme would disagree.
        ''' </summary>
        Public ReadOnly Property Z17_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z17_SommeColumn), dt760_180.Z17_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Ali is the Decimal rate for Z17. It is read and written the same way as the Somme and
        ''' Riten columns of the same line.
        ''' </summary>
        Public Property Z17_Ali() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z17_AliColumn), dt760_180.Z17_AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z17_AliColumn), Value, dt760_180.Z17_AliColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every flag overload in this class, this getter differs from the read-write
        ''' property's getter only in forwarding bolNegative where that one forwards False.
        ''' </summary>
        Public ReadOnly Property Z17_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z17_AliColumn), dt760_180.Z17_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z17_Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z17_RitenColumn), dt760_180.Z17_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z17_RitenColumn), Value, dt760_180.Z17_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z17_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z17_RitenColumn), dt760_180.Z17_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Z18 through Z20 blocks copy the Z17 block with only the prefix changed. When you
        ''' edit one, check that all six of its members name the Z18 columns and not a neighbouring
        ''' line's. A wrong prefix still compiles and quietly reads another column.
        ''' </summary>
        Public Property Z18_Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z18_SommeColumn), dt760_180.Z18_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z18_SommeColumn), Value, dt760_180.Z18_SommeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Z18_Somme(True) is read-only. A caller that reads with the flag and wants to store the
        ''' result must assign it through the plain Z18_Somme property.
        ''' </summary>
        Public ReadOnly Property Z18_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z18_SommeColumn), dt760_180.Z18_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z18_Ali() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z18_AliColumn), dt760_180.Z18_AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z18_AliColumn), Value, dt760_180.Z18_AliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z18_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z18_AliColumn), dt760_180.Z18_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z18_Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z18_RitenColumn), dt760_180.Z18_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z18_RitenColumn), Value, dt760_180.Z18_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z18_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z18_RitenColumn), dt760_180.Z18_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z19_Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z19_SommeColumn), dt760_180.Z19_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z19_SommeColumn), Value, dt760_180.Z19_SommeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z19_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z19_SommeColumn), dt760_180.Z19_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z19_Ali() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z19_AliColumn), dt760_180.Z19_AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z19_AliColumn), Value, dt760_180.Z19_AliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z19_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z19_AliColumn), dt760_180.Z19_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z19_Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z19_RitenColumn), dt760_180.Z19_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z19_RitenColumn), Value, dt760_180.Z19_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z19_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z19_RitenColumn), dt760_180.Z19_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Z20 is the last line whose rate is a Decimal with a flag overload. From Z21 on, the rate
        ''' becomes a Short Aliquota column.
        ''' </summary>
        Public Property Z20_Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z20_SommeColumn), dt760_180.Z20_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z20_SommeColumn), Value, dt760_180.Z20_SommeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z20_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z20_SommeColumn), dt760_180.Z20_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z20_Ali() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z20_AliColumn), dt760_180.Z20_AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z20_AliColumn), Value, dt760_180.Z20_AliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z20_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z20_AliColumn), dt760_180.Z20_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z20_Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z20_RitenColumn), dt760_180.Z20_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z20_RitenColumn), Value, dt760_180.Z20_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z20_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z20_RitenColumn), dt760_180.Z20_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Z21 keeps the Decimal Somme and Riten pairs but replaces Ali with Aliquota, so this line
        ''' has five members instead of six.
        ''' </summary>
        Public Property Z21_Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z21_SommeColumn), dt760_180.Z21_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z21_SommeColumn), Value, dt760_180.Z21_SommeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z21_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z21_SommeColumn), dt760_180.Z21_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z21_Aliquota() As Short
            Get
                ' There is no bolNegative argument here, so the sign option offered on the Decimal
                ' columns does not apply to this rate.
                Return GetFieldShort(Me(dt760_180.Z21_AliquotaColumn), dt760_180.Z21_AliquotaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' SetField is called with a Short here and with a Decimal in the other setters, so
                ' it accepts both types. A rate of 22 is stored as the whole number 22, and this
                ' property cannot carry a fractional rate such as 10.5.
                SetField(Me(dt760_180.Z21_AliquotaColumn), Value, dt760_180.Z21_AliquotaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Riten for Z21 returns to the Decimal pattern with both forms, separate from the Short
        ''' rate beside it. Nothing here derives it from Z21_Somme and Z21_Aliquota, so callers must
        ''' set it themselves.
        ''' </summary>
        Public Property Z21_Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z21_RitenColumn), dt760_180.Z21_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z21_RitenColumn), Value, dt760_180.Z21_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z21_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z21_RitenColumn), dt760_180.Z21_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Z22 uses the same five-member layout as Z21: a Decimal Somme with both forms, a Short
        ''' Aliquota, and a Decimal Riten with both forms.
        ''' </summary>
        Public Property Z22_Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z22_SommeColumn), dt760_180.Z22_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z22_SommeColumn), Value, dt760_180.Z22_SommeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z22_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z22_SommeColumn), dt760_180.Z22_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z22_Aliquota() As Short
            Get
                ' GetFieldShort takes only the cell value and the column name, with no flag, so
                ' there is a single way to read this rate.
                Return GetFieldShort(Me(dt760_180.Z22_AliquotaColumn), dt760_180.Z22_AliquotaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_180.Z22_AliquotaColumn), Value, dt760_180.Z22_AliquotaColumn.ColumnName)
            End Set
        End Property
        Public Property Z22_Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_180.Z22_RitenColumn), dt760_180.Z22_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z22_RitenColumn), Value, dt760_180.Z22_RitenColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload closes the region. A new line added after Z22 should follow one of the two
        ''' layouts above, either six Decimal members or five with a Short Aliquota, and keep its
        ''' prefix the same across all of its members.
        ''' </summary>
        Public ReadOnly Property Z22_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                ' As in the Decimal getters above, the DataColumn object picks the cell and its
                ' ColumnName travels alongside it. Renaming a column in the table changes the name
                ' passed here without any edit to this file.
                Return GetFieldDec(Me(dt760_180.Z22_RitenColumn), dt760_180.Z22_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#End Region

    End Class

End Class
