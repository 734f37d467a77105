Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_023
    Inherits DataSetBase

    Partial Public Class _760_023Row
        Inherits DataRowBase


        ''' <summary>
        ''' Exposes the columns of one row of the 760_023 table as typed properties, most of them in
        ''' pairs: a read-write property with no parameter and a read-only overload that takes
        ''' bolNegative. Each getter indexes the row by the column object held on dt760_023, then
        ''' passes the raw cell, that column's name and a flag to GetFieldlong for Long fields or to
        ''' GetFieldDec for Decimal fields. The parameterless getters always pass False as the flag.
        ''' Each setter passes the cell, the new value and the column name to SetField, so
        ''' conversion and storage are decided by those inherited helpers. No property reads or
        ''' writes any column but its own, so related amounts stay in step only if callers keep them
        ''' so.
        ''' </summary>
        Public ReadOnly Property Q18c5(ByVal bolNegative As Boolean) As Long
            Get
                ' Indexing the row by a DataColumn gives DBNull.Value for an empty cell instead of
                ' throwing, so what an empty cell turns into is decided inside GetFieldlong, not
                ' here.
                Return GetFieldlong(Me(dt760_023.Q18c5Column), dt760_023.Q18c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' With Option Strict Off, a Decimal or Double assigned to one of these Long properties is
        ''' converted implicitly with banker's rounding, so 2.5 becomes 2 and 3.5 becomes 4. A value
        ''' outside the Long range throws OverflowException before SetField is reached.
        ''' </summary>
        Public Property Q18ImpSost() As Long
            Get
                ' The parameterless getter always passes False, so it returns the same as
                ' Q18ImpSost(False).
                Return GetFieldlong(Me(dt760_023.Q18ImpSostColumn), dt760_023.Q18ImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each line names the column object twice, once to index the cell and once for its
                ' ColumnName. When a block is copied for a new field, both must change together,
                ' or the cell and the name handed to the helper will refer to different columns.
                SetField(Me(dt760_023.Q18ImpSostColumn), Value, dt760_023.Q18ImpSostColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload differs only by bridator Boolean parameter and is ReadOnly, so every write has
        ''' to go through the parameterless form. bolNegative is handed to the helper unchanged.
        ''' </summary>
        Public ReadOnly Property Q18ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q18ImpSostColumn), dt760_023.Q18ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a separate column. Nothing in this class copies or derives it from Q18ImpSost,
        ''' so each must be set on bridator own.
        ''' </summary>
        Public Property Q18ImpSostPrec() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q18ImpSostPrecColumn), dt760_023.Q18ImpSostPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' An Integer or Short assigned here widens to Long without loss. Only narrowing
                ' sources such as Decimal or Double go through the rounding described above
                ' Q18ImpSost.
                SetField(Me(dt760_023.Q18ImpSostPrecColumn), Value, dt760_023.Q18ImpSostPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because this form is ReadOnly, an assignment such as row.Q18ImpSostPrec(True) = 5 does
        ''' not compile. Overload resolution picks this form only when a Boolean argument is
        ''' supplied.
        ''' </summary>
        Public ReadOnly Property Q18ImpSostPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q18ImpSostPrecColumn), dt760_023.Q18ImpSostPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the Q18 amounts above, this is stored through a Long setter, so a fractional part
        ''' is rounded away on assignment rather than kept.
        ''' </summary>
        Public Property Q18RiallIAS() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q18RiallIASColumn), dt760_023.Q18RiallIASColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q18RiallIASColumn), Value, dt760_023.Q18RiallIASColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q18RiallIAS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q18RiallIASColumn), dt760_023.Q18RiallIASColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Here the column member is Q18RiallIAS_PrecColumn, with an underscore, while the earlier
        ''' one is Q18ImpSostPrecColumn without it. The property name and the dt760_023 member name
        ''' have to be spelled the same way in all four places in the block.
        ''' </summary>
        Public Property Q18RiallIAS_Prec() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q18RiallIAS_PrecColumn), dt760_023.Q18RiallIAS_PrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q18RiallIAS_PrecColumn), Value, dt760_023.Q18RiallIAS_PrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q18RiallIAS_Prec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q18RiallIAS_PrecColumn), dt760_023.Q18RiallIAS_PrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q19 is the last Long field before the Decimal block. If 1234.56 is assigned, the
        ''' implicit conversion to Long stores 1235.
        ''' </summary>
        Public Property Q19() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q19Column), dt760_023.Q19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q19Column), Value, dt760_023.Q19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q19Column), dt760_023.Q19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here the instalment and Q19IAS fields use GetFieldDec and a Decimal setter, so
        ''' fractional amounts keep their digits. Moving a field between Long and Decimal means
        ''' changing the helper in both getters, the property types and the setter parameter
        ''' together.
        ''' </summary>
        Public Property Q19IIRata() As Decimal
            Get
                ' GetFieldDec is called with the same argument pattern as GetFieldlong: the
                ' indexed cell, the column name and the flag. Switching a field between the two
                ' families therefore changes only the helper name and the types.
                Return GetFieldDec(Me(dt760_023.Q19IIRataColumn), dt760_023.Q19IIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value arrives as Decimal, so 1234.56 reaches SetField with both decimal places
                ' intact, unlike the same number assigned to the Long setters above.
                SetField(Me(dt760_023.Q19IIRataColumn), Value, dt760_023.Q19IIRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q19IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q19IIRataColumn), dt760_023.Q19IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q19IIRataInt() As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q19IIRataIntColumn), dt760_023.Q19IIRataIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q19IIRataIntColumn), Value, dt760_023.Q19IIRataIntColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag goes to GetFieldDec exactly as given. Q19IIRataInt(False) therefore makes the
        ''' same call as the parameterless getter.
        ''' </summary>
        Public ReadOnly Property Q19IIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q19IIRataIntColumn), dt760_023.Q19IIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The total is stored only as it is set. Writing Q19IIRata or Q19IIRataInt does not update
        ''' it, so callers have to keep the three columns consistent themselves.
        ''' </summary>
        Public Property Q19IIRataTot() As Decimal
            Get
                ' This returns the stored cell, never Q19IIRata plus Q19IIRataInt. For example, if
                ' 100.00 and 5.50 are set and the total is never written, the result is whatever
                ' GetFieldDec yields for that empty cell, not 105.50.
                Return GetFieldDec(Me(dt760_023.Q19IIRataTotColumn), dt760_023.Q19IIRataTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q19IIRataTotColumn), Value, dt760_023.Q19IIRataTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q19IIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q19IIRataTotColumn), dt760_023.Q19IIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q19IIIRata() As Decimal
            Get
                ' The third-instalment trio mirrors the second one column for column. An edit that
                ' leaves a Q19IIRata column name inside one of these blocks would read or write
                ' the second instalment's cell through a third-instalment property.
                Return GetFieldDec(Me(dt760_023.Q19IIIRataColumn), dt760_023.Q19IIIRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q19IIIRataColumn), Value, dt760_023.Q19IIIRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q19IIIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q19IIIRataColumn), dt760_023.Q19IIIRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q19IIIRataInt() As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q19IIIRataIntColumn), dt760_023.Q19IIIRataIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q19IIIRataIntColumn), Value, dt760_023.Q19IIIRataIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q19IIIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q19IIIRataIntColumn), dt760_023.Q19IIIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with the second instalment, this total is not recomputed when Q19IIIRata or
        ''' Q19IIIRataInt change.
        ''' </summary>
        Public Property Q19IIIRataTot() As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q19IIIRataTotColumn), dt760_023.Q19IIIRataTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q19IIIRataTotColumn), Value, dt760_023.Q19IIIRataTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q19IIIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q19IIIRataTotColumn), dt760_023.Q19IIIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q19IAS is Decimal while Q18RiallIAS is Long. With Option Strict Off, row.Q18RiallIAS =
        ''' row.Q19IAS compiles and rounds to a whole number instead of being rejected.
        ''' </summary>
        Public Property Q19IAS() As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q19IASColumn), dt760_023.Q19IASColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q19IASColumn), Value, dt760_023.Q19IASColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q19IAS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q19IASColumn), dt760_023.Q19IASColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Storage returns to Long here, so the Decimal block runs from Q19IIRata through Q19IAS
        ''' only.
        ''' </summary>
        Public Property Q20Imponibile() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q20ImponibileColumn), dt760_023.Q20ImponibileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q20ImponibileColumn), Value, dt760_023.Q20ImponibileColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q20Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q20ImponibileColumn), dt760_023.Q20ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q20Imposta is stored independently of Q20Imponibile. Changing the taxable base does not
        ''' change the tax held here.
        ''' </summary>
        Public Property Q20Imposta() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q20ImpostaColumn), dt760_023.Q20ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q20ImpostaColumn), Value, dt760_023.Q20ImpostaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with the other read-only overloads, this reads the same Q20ImpostaColumn cell as the
        ''' parameterless form. The only difference is the flag value that GetFieldlong receives.
        ''' </summary>
        Public ReadOnly Property Q20Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q20ImpostaColumn), dt760_023.Q20ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q21c1 through Q21c5 are five Long columns handled identically, differing only in the
        ''' dt760_023 column member each one names.
        ''' </summary>
        Public Property Q21c1() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q21c1Column), dt760_023.Q21c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q21c1Column), Value, dt760_023.Q21c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q21c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q21c1Column), dt760_023.Q21c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nothing here orders or relates the Q21 columns. Setting Q21c1 leaves Q21c2 through Q21c5
        ''' untouched, and they can be written in any sequence.
        ''' </summary>
        Public Property Q21c2() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q21c2Column), dt760_023.Q21c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q21c2Column), Value, dt760_023.Q21c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q21c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q21c2Column), dt760_023.Q21c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q21c3() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q21c3Column), dt760_023.Q21c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q21c3Column), Value, dt760_023.Q21c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q21c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q21c3Column), dt760_023.Q21c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q21c4() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q21c4Column), dt760_023.Q21c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q21c4Column), Value, dt760_023.Q21c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q21c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q21c4Column), dt760_023.Q21c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter passes False, like every parameterless getter in the class. A property added
        ''' after this one should follow the same shape: read through the Long or Decimal helper
        ''' with its own column, and write through SetField with that column's name.
        ''' </summary>
        Public Property Q21c5() As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q21c5Column), dt760_023.Q21c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A value assigned here is stored by SetField under Q21c5Column. Reading it back
                ' through Q21c5 goes through GetFieldlong, which is what decides the result for an
                ' empty cell.
                SetField(Me(dt760_023.Q21c5Column), Value, dt760_023.Q21c5Column.ColumnName)
            End Set
        End Property

    End Class

End Class
