Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_019Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The parameterless getter always passes False as the negative flag; use the overload
        ''' below to pass True. The setter takes no flag, so writes go through the same SetField
        ''' call either way.
        ''' </summary>
        Public Property IndAffEcoAnnoPrec() As Decimal
            Get
                ' Both the value and the name come from the same column object. If one is changed
                ' without the other, a value gets paired with another field's name.
                Return GetFieldDec(Me(Me.dtIVA_019.IndAffEcoAnnoPrecColumn), Me.dtIVA_019.IndAffEcoAnnoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter passes three things to SetField: the cell's current value read
                ' through the row indexer, the new value, and the column name. SetField decides
                ' what is stored, so any conversion, null handling or change tracking for writes
                ' happens there and not here. If SetField's first parameter is ByRef, Visual Basic
                ' copies the result back through the row indexer after the call.
                SetField(Me(Me.dtIVA_019.IndAffEcoAnnoPrecColumn), value, Me.dtIVA_019.IndAffEcoAnnoPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic lets this read-only overload share the name of the read-write property
        ''' because it takes a parameter. Callers pick it by writing IndAffEcoAnnoPrec(True), and
        ''' IndAffEcoAnnoPrec(False) returns the same as the plain property.
        ''' </summary>
        Public ReadOnly Property IndAffEcoAnnoPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag goes to GetFieldDec unchanged, so this overload and the plain getter
                ' differ only in that argument. For example, reading IndAffEcoAnnoPrec(True) and
                ' then IndAffEcoAnnoPrec(False) on one row reads the same cell twice. Only
                ' GetFieldDec's handling of the flag can make the two results differ.
                Return GetFieldDec(Me(Me.dtIVA_019.IndAffEcoAnnoPrecColumn), Me.dtIVA_019.IndAffEcoAnnoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the amount fields, the Short fields have no negative-flag overload, and
        ''' GetFieldShort receives only the value and the column name.
        ''' </summary>
        Public Property Versamento() As Short
            Get
                ' Reads return a Short, so a caller storing the result in a wider type gets a
                ' widening conversion with no loss. Going the other way, an Integer must be
                ' narrowed before it can reach the setter.
                Return GetFieldShort(Me(Me.dtIVA_019.VersamentoColumn), Me.dtIVA_019.VersamentoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The Decimal, String and Long setters all call this same SetField name, so
                ' SetField must accept a Short here as well as those three types, whether through
                ' overloads or a general parameter type.
                SetField(Me(Me.dtIVA_019.VersamentoColumn), value, Me.dtIVA_019.VersamentoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ModVersamento has its own column and follows the same getter and setter shape as
        ''' Versamento. Nothing here links the two values or checks one against the other.
        ''' </summary>
        Public Property ModVersamento() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_019.ModVersamentoColumn), Me.dtIVA_019.ModVersamentoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Writing this property touches only ModVersamentoColumn, so a caller that must
                ' keep it consistent with Versamento has to set both.
                SetField(Me(Me.dtIVA_019.ModVersamentoColumn), value, Me.dtIVA_019.ModVersamentoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The date fields are typed as String, so nothing here parses them or checks their form
        ''' before they reach the row.
        ''' </summary>
        Public Property DataVerDatInt() As String
            Get
                ' GetFieldString returns the column's content as text. Comparisons and sorts on
                ' these dates therefore follow character order, and that matches calendar order
                ' only if every value has the same fixed-width, year-first layout.
                Return GetFieldString(Me(Me.dtIVA_019.DataVerDatIntColumn), Me.dtIVA_019.DataVerDatIntColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' An empty string, a blank and a well-formed date all pass through this setter in
                ' the same way. Any rejection of bad input must come from SetField or from
                ' constraints on the column itself.
                SetField(Me(Me.dtIVA_019.DataVerDatIntColumn), value, Me.dtIVA_019.DataVerDatIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is a separate column from DataVerDatInt. Setting one of the two date properties
        ''' leaves the other untouched.
        ''' </summary>
        Public Property DataPresDichInt() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.DataPresDichIntColumn), Me.dtIVA_019.DataPresDichIntColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.DataPresDichIntColumn), value, Me.dtIVA_019.DataPresDichIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DataVerDat and DataVerDatInt read different columns, so code that needs both must read
        ''' each one explicitly. Neither getter falls back to the other.
        ''' </summary>
        Public Property DataVerDat() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.DataVerDatColumn), Me.dtIVA_019.DataVerDatColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.DataVerDatColumn), value, Me.dtIVA_019.DataVerDatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatPresenta is the last of the four String date properties. Like the others, it maps
        ''' one-to-one onto its own column, with no parsing on either read or write.
        ''' </summary>
        Public Property DatPresenta() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.DatPresentaColumn), Me.dtIVA_019.DatPresentaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.DatPresentaColumn), value, Me.dtIVA_019.DatPresentaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Long figures from here on share one pattern: a read-write property whose getter
        ''' passes False, plus a read-only overload with the caller's flag. When adding a field,
        ''' keep both and point value and name at the same column.
        ''' </summary>
        Public Property F31_Studi_Int() As Long
            Get
                ' Because False is hard-coded here, x = row.F31_Studi_Int and x =
                ' row.F31_Studi_Int(False) give the same Long from the same cell.
                Return GetFieldlong(Me(Me.dtIVA_019.F31_Studi_IntColumn), Me.dtIVA_019.F31_Studi_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Only this parameterless form can be assigned to. A line such as
                ' row.F31_Studi_Int(True) = 5 does not compile, because the overload that takes a
                ' flag is ReadOnly.
                SetField(Me(Me.dtIVA_019.F31_Studi_IntColumn), value, Me.dtIVA_019.F31_Studi_IntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as the property above; only the flag passed to GetFieldlong
        ''' differs.
        ''' </summary>
        Public ReadOnly Property F31_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.F31_Studi_IntColumn), Me.dtIVA_019.F31_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F32_Studi_Int has its own column, so writing it leaves F31_Studi_Int and the other
        ''' figures unchanged. Each property pair touches exactly one cell.
        ''' </summary>
        Public Property F32_Studi_Int() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.F32_Studi_IntColumn), Me.dtIVA_019.F32_Studi_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.F32_Studi_IntColumn), value, Me.dtIVA_019.F32_Studi_IntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Within a class, Visual Basic tells these two same-named properties apart only by their
        ''' parameter lists. Adding a second Boolean overload with the same name would clash with
        ''' this one.
        ''' </summary>
        Public ReadOnly Property F32_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.F32_Studi_IntColumn), Me.dtIVA_019.F32_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F33_Studi_Int() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.F33_Studi_IntColumn), Me.dtIVA_019.F33_Studi_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.F33_Studi_IntColumn), value, Me.dtIVA_019.F33_Studi_IntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F33_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.F33_Studi_IntColumn), Me.dtIVA_019.F33_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The names jump from F33 to F35A. The properties here simply follow the columns that
        ''' dtIVA_019 exposes, so no name needs to match a neighbour's pattern.
        ''' </summary>
        Public Property F35A_Studi_Int() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.F35A_Studi_IntColumn), Me.dtIVA_019.F35A_Studi_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.F35A_Studi_IntColumn), value, Me.dtIVA_019.F35A_Studi_IntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F35A_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.F35A_Studi_IntColumn), Me.dtIVA_019.F35A_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F35B_Studi_Int reads and writes F35B_Studi_IntColumn only. Copying the F35A pair without
        ''' updating both the value and the name references would silently read the wrong cell.
        ''' </summary>
        Public Property F35B_Studi_Int() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.F35B_Studi_IntColumn), Me.dtIVA_019.F35B_Studi_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.F35B_Studi_IntColumn), value, Me.dtIVA_019.F35B_Studi_IntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F35B_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.F35B_Studi_IntColumn), Me.dtIVA_019.F35B_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The E-prefixed figures keep the Long getter, setter and flag overload used by the
        ''' F-prefixed ones, so callers handle both groups the same way.
        ''' </summary>
        Public Property E24c1_Int() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.E24c1_IntColumn), Me.dtIVA_019.E24c1_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.E24c1_IntColumn), value, Me.dtIVA_019.E24c1_IntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E24c1_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.E24c1_IntColumn), Me.dtIVA_019.E24c1_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the other Long getters, this one relies on GetFieldlong for whatever the cell
        ''' holds, including an empty cell. No default value is chosen here.
        ''' </summary>
        Public Property E26_Int() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.E26_IntColumn), Me.dtIVA_019.E26_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.E26_IntColumn), value, Me.dtIVA_019.E26_IntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E26_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.E26_IntColumn), Me.dtIVA_019.E26_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E30_Int's value and its column name both come from E30_IntColumn. Renaming the column in
        ''' the table definition updates both, because the name is read at run time rather than
        ''' written as a literal.
        ''' </summary>
        Public Property E30_Int() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.E30_IntColumn), Me.dtIVA_019.E30_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.E30_IntColumn), value, Me.dtIVA_019.E30_IntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E30_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.E30_IntColumn), Me.dtIVA_019.E30_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E31_Int() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.E31_IntColumn), Me.dtIVA_019.E31_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.E31_IntColumn), value, Me.dtIVA_019.E31_IntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E31_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.E31_IntColumn), Me.dtIVA_019.E31_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter takes a Long, so any Integer a caller supplies widens to Long before SetField
        ''' sees it, with no loss of value.
        ''' </summary>
        Public Property E34_Int() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.E34_IntColumn), Me.dtIVA_019.E34_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.E34_IntColumn), value, Me.dtIVA_019.E34_IntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E34_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.E34_IntColumn), Me.dtIVA_019.E34_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E35_Int has its own read-write property and read-only flag overload, like every Long
        ''' figure in this row class.
        ''' </summary>
        Public Property E35_Int() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.E35_IntColumn), Me.dtIVA_019.E35_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.E35_IntColumn), value, Me.dtIVA_019.E35_IntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E35_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.E35_IntColumn), Me.dtIVA_019.E35_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E38_Int is the last figure in this part of the row class. New Long fields added after it
        ''' should follow the same two-property pair.
        ''' </summary>
        Public Property E38_Int() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.E38_IntColumn), Me.dtIVA_019.E38_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.E38_IntColumn), value, Me.dtIVA_019.E38_IntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E38_Int(ByVal bolNegative As Boolean) As Long
            Get
                ' As in the other flag overloads, only the bolNegative argument separates this
                ' result from the plain E38_Int getter, which passes False.
                Return GetFieldlong(Me(Me.dtIVA_019.E38_IntColumn), Me.dtIVA_019.E38_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
