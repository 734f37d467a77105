' Exposes the cells of one table row as typed Long and Decimal properties, so callers read and
' write figures by name instead of by column. Each getter finds its cell by indexing the row with
' a column object held by dt760_029, then passes that cell and the column's name to GetFieldlong
' or GetFieldDec. Each setter hands the cell, the new value and the same name to SetField. Each
' column also has a read-only overload that forwards a bolNegative flag as a third argument to the
' same reader. Both the dataset and the nested row class are Partial, so other files can add
' members to either.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' Every field follows the same pattern: a read/write property with no arguments and a
        ''' read-only overload that takes bolNegative. A new column needs both, wired to bridator own
        ''' Column member on the table.
        ''' </summary>
        Public Property Q62ErogLib() As Long
            Get
                ' Each accessor names bridator column three times: once for the cell, once for
                ' ColumnName, and again in the overload and the setter. All of them must refer to
                ' the same column, so a copied block needs every occurrence changed.
                Return GetFieldlong(Me(dt760_029.Q62ErogLibColumn), dt760_029.Q62ErogLibColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The setter targets the same cell and column name that the getter reads, so a
                ' value assigned here is what both overloads read back, after any handling done
                ' inside SetField.
                SetField(Me(dt760_029.Q62ErogLibColumn), Value, dt760_029.Q62ErogLibColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload only by the Boolean argument; it has no Set block, so an
        ''' assignment such as Q62ErogLib(True) = 5 does not compile.
        ''' </summary>
        Public ReadOnly Property Q62ErogLib(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed through unchanged; whatever it does to the returned Long
                ' happens inside GetFieldlong, not in this row class.
                Return GetFieldlong(Me(dt760_029.Q62ErogLibColumn), dt760_029.Q62ErogLibColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62AltrDet() As Long
            Get
                ' Me(...) indexes the row by the column object, not by a string, so the cell
                ' lookup does not depend on the name passed as the second argument.
                Return GetFieldlong(Me(dt760_029.Q62AltrDetColumn), dt760_029.Q62AltrDetColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62AltrDetColumn), Value, dt760_029.Q62AltrDetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62AltrDet(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62AltrDetColumn), dt760_029.Q62AltrDetColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62Detrazioni() As Long
            Get
                ' The parameterless getter omits bolNegative entirely instead of passing False, so
                ' it gets whatever the two-argument form of GetFieldlong returns, which may differ
                ' from the three-argument form.
                Return GetFieldlong(Me(dt760_029.Q62DetrazioniColumn), dt760_029.Q62DetrazioniColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62DetrazioniColumn), Value, dt760_029.Q62DetrazioniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Detrazioni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62DetrazioniColumn), dt760_029.Q62DetrazioniColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62ImpNetta() As Long
            Get
                ' Properties here never compute one column from another: Q62ImpNetta holds exactly
                ' what a caller stored, even though Q62Detrazioni and the surrounding columns are
                ' read and written independently.
                Return GetFieldlong(Me(dt760_029.Q62ImpNettaColumn), dt760_029.Q62ImpNettaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62ImpNettaColumn), Value, dt760_029.Q62ImpNettaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ImpNetta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ImpNettaColumn), dt760_029.Q62ImpNettaColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62CredImpRit() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62CredImpRitColumn), dt760_029.Q62CredImpRitColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62CredImpRitColumn), Value, dt760_029.Q62CredImpRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62CredImpRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62CredImpRitColumn), dt760_029.Q62CredImpRitColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62AlloggiSoc() As Long
            Get
                ' Q62AlloggiSoc uses the same Long reader and setter pair; changing its type means
                ' changing the property type, the Value type and the reader in all three members.
                Return GetFieldlong(Me(dt760_029.Q62AlloggiSocColumn), dt760_029.Q62AlloggiSocColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62AlloggiSocColumn), Value, dt760_029.Q62AlloggiSocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62AlloggiSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62AlloggiSocColumn), dt760_029.Q62AlloggiSocColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62AltriCre() As Long
            Get
                ' As with every Long column here, reading through GetFieldlong rather than
                ' GetFieldDec is what fixes the return type, so the property type and the reader
                ' must be changed together.
                Return GetFieldlong(Me(dt760_029.Q62AltriCreColumn), dt760_029.Q62AltriCreColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62AltriCreColumn), Value, dt760_029.Q62AltriCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62AltriCre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62AltriCreColumn), dt760_029.Q62AltriCreColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62CredImpImp() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62CredImpImpColumn), dt760_029.Q62CredImpImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62CredImpImpColumn), Value, dt760_029.Q62CredImpImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62CredImpImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62CredImpImpColumn), dt760_029.Q62CredImpImpColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62UnicoPrec() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62UnicoPrecColumn), dt760_029.Q62UnicoPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62UnicoPrecColumn), Value, dt760_029.Q62UnicoPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62UnicoPrec(ByVal bolNegative As Boolean) As Long
            Get
                ' The bolNegative overload returns the same Long type as the read/write property,
                ' so callers can switch between the two forms without converting.
                Return GetFieldlong(Me(dt760_029.Q62UnicoPrecColumn), dt760_029.Q62UnicoPrecColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62DaRV() As Long
            Get
                ' Q62DaRV and Q62DaTR are separate columns with parallel names; each reads only
                ' its own Column member on dt760_029.
                Return GetFieldlong(Me(dt760_029.Q62DaRVColumn), dt760_029.Q62DaRVColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62DaRVColumn), Value, dt760_029.Q62DaRVColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaRV(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62DaRVColumn), dt760_029.Q62DaRVColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62EccPrec() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62EccPrecColumn), dt760_029.Q62EccPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62EccPrecColumn), Value, dt760_029.Q62EccPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62EccPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62EccPrecColumn), dt760_029.Q62EccPrecColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62EccF24() As Long
            Get
                ' The column member name is the property name with Column appended, digits
                ' included, so Q62EccF24 reads Q62EccF24Column.
                Return GetFieldlong(Me(dt760_029.Q62EccF24Column), dt760_029.Q62EccF24Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62EccF24Column), Value, dt760_029.Q62EccF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62EccF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62EccF24Column), dt760_029.Q62EccF24Column.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Q62IAccDov, Q62IAccVer, Q62IIAccDov and Q62IIAccVer are Decimal: they read through
        ''' GetFieldDec and their setters pass a Decimal to SetField, so fractional amounts survive,
        ''' whereas the Long columns hold whole numbers only.
        ''' </summary>
        Public Property Q62IAccDov() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.Q62IAccDovColumn), dt760_029.Q62IAccDovColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' A Long assigned by a caller widens to Decimal without loss, so the Decimal
                ' columns accept either kind of amount.
                SetField(Me(dt760_029.Q62IAccDovColumn), Value, dt760_029.Q62IAccDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62IAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.Q62IAccDovColumn), dt760_029.Q62IAccDovColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62IAccVer() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.Q62IAccVerColumn), dt760_029.Q62IAccVerColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.Q62IAccVerColumn), Value, dt760_029.Q62IAccVerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62IAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.Q62IAccVerColumn), dt760_029.Q62IAccVerColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62IIAccDov() As Decimal
            Get
                ' Q62IIAccDov and Q62IAccDov differ by a single letter and point at distinct
                ' column members, so each occurrence must name the intended one.
                Return GetFieldDec(Me(dt760_029.Q62IIAccDovColumn), dt760_029.Q62IIAccDovColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.Q62IIAccDovColumn), Value, dt760_029.Q62IIAccDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62IIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.Q62IIAccDovColumn), dt760_029.Q62IIAccDovColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62IIAccVer() As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.Q62IIAccVerColumn), dt760_029.Q62IIAccVerColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_029.Q62IIAccVerColumn), Value, dt760_029.Q62IIAccVerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62IIAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_029.Q62IIAccVerColumn), dt760_029.Q62IIAccVerColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62Acc() As Long
            Get
                ' Q62Acc returns to Long after the Decimal group. With Option Strict off,
                ' assigning 2.5D here stores 2 and 3.5D stores 4, because VB rounds half to even
                ' when it narrows a Decimal to a Long. With Option Strict on, the assignment needs
                ' an explicit conversion.
                Return GetFieldlong(Me(dt760_029.Q62AccColumn), dt760_029.Q62AccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62AccColumn), Value, dt760_029.Q62AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62AccColumn), dt760_029.Q62AccColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Q62DaTR() As Long
            Get
                ' Q62DaTR is the last column in this row class. A column added after it still
                ' needs all three members: getter, setter and bolNegative overload, each referring
                ' to its own Column member.
                Return GetFieldlong(Me(dt760_029.Q62DaTRColumn), dt760_029.Q62DaTRColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.Q62DaTRColumn), Value, dt760_029.Q62DaTRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62DaTR(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62DaTRColumn), dt760_029.Q62DaTRColumn.ColumnName, bolNegative)
            End Get

        End Property

    End Class
End Class
