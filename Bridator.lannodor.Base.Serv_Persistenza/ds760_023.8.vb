' Gives typed read and write access to the cells of one ds760_023 row through a nested row class
' that extends DataRowBase. Each field comes as a pair: a read-write property with no parameter
' and a read-only overload that takes bolNegative. Both members of a pair find the cell through
' the same Column member of dt760_023. They pass the cell's current value and the column name to a
' base-class helper and keep no copy, so every read sees the row as it stands at that moment.
' Int64 fields go through GetFieldlong, Decimal fields through GetFieldDec, and every setter hands
' off to SetField.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_023
    Inherits DataSetBase
    Partial Public Class _760_023Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless getter fixes the bolNegative argument at False, so reading row.Q49RV66
        ''' makes exactly the same helper call as row.Q49RV66(False).
        ''' </summary>
        Public Property Q49RV66() As Int64
            Get
                ' The cell is fetched with the column object, and the name is passed separately.
                ' Both must come from the same Column member, or the helper would get the value of
                ' one column labelled with the name of another.
                Return GetFieldlong(Me.Item(Me.dt760_023.Q49RV66Column), Me.dt760_023.Q49RV66Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' SetField gets the current cell value, the new value and the column name. The
                ' property does no range or sign check of bridator own before handing over.
                SetField(Me.Item(Me.dt760_023.Q49RV66Column), value, Me.dt760_023.Q49RV66Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of the same field, allowed because bridator parameter list differs. It has
        ''' no setter, so writes to the column go only through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Q49RV66(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is forwarded unchanged. This overload and the parameterless
                ' getter differ only in that third argument to GetFieldlong.
                Return GetFieldlong(Me.Item(Me.dt760_023.Q49RV66Column), Me.dt760_023.Q49RV66Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 field built like Q49RV66. A value stored through the setter comes back through
        ''' either getter, and the only difference between the two reads is the flag given to
        ''' GetFieldlong.
        ''' </summary>
        Public Property Q49EccPrec() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q49EccPrecColumn), Me.dt760_023.Q49EccPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter parameter is Int64, so Integer or Short arguments widen implicitly. A
                ' Decimal argument is a narrowing conversion, which Option Strict On rejects at
                ' compile time.
                SetField(Me.Item(Me.dt760_023.Q49EccPrecColumn), value, Me.dt760_023.Q49EccPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic chooses between the two forms by their argument lists. row.Q49EccPrec(True)
        ''' binds to this read-only form, and plain row.Q49EccPrec binds to the read-write property.
        ''' </summary>
        Public ReadOnly Property Q49EccPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q49EccPrecColumn), Me.dt760_023.Q49EccPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each field names its Column member six times across its getter, setter and overload.
        ''' When copying a block to add a field, replace every occurrence, because any one left
        ''' behind still reads or writes the copied column.
        ''' </summary>
        Public Property Q49EccF24() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q49EccF24Column), Me.dt760_023.Q49EccF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(Me.dt760_023.Q49EccF24Column), value, Me.dt760_023.Q49EccF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q49EccF24(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q49EccF24Column), Me.dt760_023.Q49EccF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First Decimal field. Decimal columns read through GetFieldDec and Int64 columns through
        ''' GetFieldlong. If a property's type changes, bridator helper must change with it in both the
        ''' getter and the overload.
        ''' </summary>
        Public Property Q49IAccdovuto() As Decimal
            Get
                ' The return type is Decimal, so a fractional amount such as 12.50 can be returned
                ' here, which none of the Int64 fields can represent.
                Return GetFieldDec(Me.Item(Me.dt760_023.Q49IAccdovutoColumn), Me.dt760_023.Q49IAccdovutoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter takes Decimal. An Int64 argument widens to it implicitly, so
                ' whole-number values can be assigned without an explicit conversion.
                SetField(Me.Item(Me.dt760_023.Q49IAccdovutoColumn), value, Me.dt760_023.Q49IAccdovutoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q49IAccdovuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_023.Q49IAccdovutoColumn), Me.dt760_023.Q49IAccdovutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired with Q49IAccdovuto only by name. The two columns are read and written
        ''' independently, and nothing in this class keeps one consistent with the other.
        ''' </summary>
        Public Property Q49IAccver() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_023.Q49IAccverColumn), Me.dt760_023.Q49IAccverColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt760_023.Q49IAccverColumn), value, Me.dt760_023.Q49IAccverColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q49IAccver(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_023.Q49IAccverColumn), Me.dt760_023.Q49IAccverColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q49IAcc and Q49IIAcc fields are separate columns with their own Column members. A new
        ''' field here needs a matching Column member on the table plus both the property and bridator
        ''' read-only overload.
        ''' </summary>
        Public Property Q49IIAccdovuto() As Decimal
            Get
                ' Same accessor shape as the Q49IAcc pair, but every call names the Q49IIAcc
                ' column members, so values written here never reach the Q49IAcc columns.
                Return GetFieldDec(Me.Item(Me.dt760_023.Q49IIAccdovutoColumn), Me.dt760_023.Q49IIAccdovutoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt760_023.Q49IIAccdovutoColumn), value, Me.dt760_023.Q49IIAccdovutoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q49IIAccdovuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_023.Q49IIAccdovutoColumn), Me.dt760_023.Q49IIAccdovutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal field. Its getter, setter parameter and overload all use Decimal, matching the
        ''' GetFieldDec result without any conversion.
        ''' </summary>
        Public Property Q49IIAccver() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_023.Q49IIAccverColumn), Me.dt760_023.Q49IIAccverColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt760_023.Q49IIAccverColumn), value, Me.dt760_023.Q49IIAccverColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q49IIAccver(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_023.Q49IIAccverColumn), Me.dt760_023.Q49IIAccverColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This field is Int64, unlike the Decimal amounts just above it, so it reads through
        ''' GetFieldlong and cannot hold a fractional amount.
        ''' </summary>
        Public Property Q49Acconto() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q49AccontoColumn), Me.dt760_023.Q49AccontoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(Me.dt760_023.Q49AccontoColumn), value, Me.dt760_023.Q49AccontoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only form for callers that need to choose the flag. Assigning through it does not
        ''' compile, so code that writes must use the parameterless property.
        ''' </summary>
        Public ReadOnly Property Q49Acconto(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q49AccontoColumn), Me.dt760_023.Q49AccontoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Setting this field writes only bridator own column. No other field in this class is
        ''' recalculated from it.
        ''' </summary>
        Public Property Q49ImpDeb() As Int64
            Get
                ' Me.Item is evaluated on every read, so a value just assigned through the setter
                ' is what the next read passes to GetFieldlong.
                Return GetFieldlong(Me.Item(Me.dt760_023.Q49ImpDebColumn), Me.dt760_023.Q49ImpDebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(Me.dt760_023.Q49ImpDebColumn), value, Me.dt760_023.Q49ImpDebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q49ImpDeb(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q49ImpDebColumn), Me.dt760_023.Q49ImpDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Separate column from Q49ImpDeb. A caller that needs both must read each property;
        ''' neither is derived from the other here.
        ''' </summary>
        Public Property Q49ImpCre() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q49ImpCreColumn), Me.dt760_023.Q49ImpCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(Me.dt760_023.Q49ImpCreColumn), value, Me.dt760_023.Q49ImpCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q49ImpCre(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q49ImpCreColumn), Me.dt760_023.Q49ImpCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q50c1 through Q52c4 repeat the Int64 pattern with no extra logic. Only the Column member
        ''' differs from one field to the next.
        ''' </summary>
        Public Property Q50c1() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q50c1Column), Me.dt760_023.Q50c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(Me.dt760_023.Q50c1Column), value, Me.dt760_023.Q50c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q50c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q50c1Column), Me.dt760_023.Q50c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 field. The getter passes False, and the overload passes the caller's flag to
        ''' GetFieldlong.
        ''' </summary>
        Public Property Q50c2() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q50c2Column), Me.dt760_023.Q50c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(Me.dt760_023.Q50c2Column), value, Me.dt760_023.Q50c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q50c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q50c2Column), Me.dt760_023.Q50c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 field. Its setter writes through SetField with the Q50c3 column only.
        ''' </summary>
        Public Property Q50c3() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q50c3Column), Me.dt760_023.Q50c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(Me.dt760_023.Q50c3Column), value, Me.dt760_023.Q50c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q50c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q50c3Column), Me.dt760_023.Q50c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 field. It uses the same pair of accessors as the Q50 fields, with the Q51c2
        ''' column.
        ''' </summary>
        Public Property Q51c2() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q51c2Column), Me.dt760_023.Q51c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(Me.dt760_023.Q51c2Column), value, Me.dt760_023.Q51c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q51c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q51c2Column), Me.dt760_023.Q51c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 field. Both getters hand the current Q51c3 cell to GetFieldlong.
        ''' </summary>
        Public Property Q51c3() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q51c3Column), Me.dt760_023.Q51c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(Me.dt760_023.Q51c3Column), value, Me.dt760_023.Q51c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q51c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q51c3Column), Me.dt760_023.Q51c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 field. Reading it with no argument is equivalent to calling Q52c3(False).
        ''' </summary>
        Public Property Q52c3() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q52c3Column), Me.dt760_023.Q52c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(Me.dt760_023.Q52c3Column), value, Me.dt760_023.Q52c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q52c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q52c3Column), Me.dt760_023.Q52c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Int64 field in the class. The fields after it switch back to GetFieldDec.
        ''' </summary>
        Public Property Q52c4() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q52c4Column), Me.dt760_023.Q52c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(Me.dt760_023.Q52c4Column), value, Me.dt760_023.Q52c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q52c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_023.Q52c4Column), Me.dt760_023.Q52c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal field that follows the Int64 run. Its getter passes the cell through
        ''' GetFieldDec, matching the Decimal setter parameter.
        ''' </summary>
        Public Property Q52IIRata() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_023.Q52IIRataColumn), Me.dt760_023.Q52IIRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt760_023.Q52IIRataColumn), value, Me.dt760_023.Q52IIRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q52IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_023.Q52IIRataColumn), Me.dt760_023.Q52IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Separate column from Q52IIRata. Writing one leaves the other unchanged, and both are
        ''' Decimal.
        ''' </summary>
        Public Property Q52IIRataInt() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_023.Q52IIRataIntColumn), Me.dt760_023.Q52IIRataIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt760_023.Q52IIRataIntColumn), value, Me.dt760_023.Q52IIRataIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q52IIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Like every overload here, it reads the cell afresh on each access. Two reads
                ' with different flags see the same stored value unless a setter runs between
                ' them.
                Return GetFieldDec(Me.Item(Me.dt760_023.Q52IIRataIntColumn), Me.dt760_023.Q52IIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
