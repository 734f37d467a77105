Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_004
    Inherits DataSetBase

    Partial Public Class _760_004Row
        Inherits DataRowBase


        ''' <summary>
        ''' Each amount has two accessors, and VB tells them apart only by their parameter list. The
        ''' parameterless one reads and writes. The one taking bolNegative is read-only, so all
        ''' writes go through the parameterless setter and the flag affects reads only.
        ''' </summary>
        Public Property G41_Periodo5() As Long
            Get
                ' The column name comes from the same column object that indexes the row. If a
                ' column is renamed in the table, both stay in step.
                Return GetFieldlong(Me(dt760_004.G41_Periodo5Column), dt760_004.G41_Periodo5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' This setter takes no sign flag. A value read through the bolNegative overload
                ' and written back here is not guaranteed to round-trip.
                SetField(Me(dt760_004.G41_Periodo5Column), Value, dt760_004.G41_Periodo5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Nothing here changes the stored field. Whatever bolNegative does happens inside
        ''' GetFieldlong; this overload only forwards the flag.
        ''' </summary>
        Public ReadOnly Property G41_Periodo5(ByVal bolNegative As Boolean) As Long
            Get
                ' The same column object supplies both the cell and its name, exactly as in the
                ' parameterless getter, so the two overloads read the same column unless one of
                ' them is edited without the other.
                Return GetFieldlong(Me(dt760_004.G41_Periodo5Column), dt760_004.G41_Periodo5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Declaring this property creates no column. It only reaches a column that dt760_004 must
        ''' already expose as G41_Periodo4Column, so adding a field starts on the table side.
        ''' </summary>
        Public Property G41_Periodo4() As Long
            Get
                ' Me(...) looks the cell up by the column object itself, so the lookup follows
                ' that column whatever its position in the table. The ColumnName argument is
                ' passed alongside for GetFieldlong to use.
                Return GetFieldlong(Me(dt760_004.G41_Periodo4Column), dt760_004.G41_Periodo4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The setter assigns nothing itself. It hands SetField the cell's current content,
                ' the new Long and the column name, so any conversion, check or change tracking on
                ' a write happens inside SetField.
                SetField(Me(dt760_004.G41_Periodo4Column), Value, dt760_004.G41_Periodo4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A call with no argument resolves to the read-write property, and a call with True or
        ''' False resolves here. Assigning through this form is rejected by the compiler because it
        ''' is ReadOnly.
        ''' </summary>
        Public ReadOnly Property G41_Periodo4(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed ByVal, so GetFieldlong cannot change the caller's
                ' variable. The result depends only on what the helper does with the cell content
                ' and this flag.
                Return GetFieldlong(Me(dt760_004.G41_Periodo4Column), dt760_004.G41_Periodo4Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Each amount names its column six times across its accessors, twice each in the getter,
        ''' the setter and the overload. Copying this block for a new field means changing all six.
        ''' </summary>
        Public Property G41_Periodo3() As Long
            Get
                ' If the first and second arguments came from different columns, the name handed
                ' to GetFieldlong would no longer describe the cell it reads. Keeping both on one
                ' column reference prevents that.
                Return GetFieldlong(Me(dt760_004.G41_Periodo3Column), dt760_004.G41_Periodo3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.G41_Periodo3Column), Value, dt760_004.G41_Periodo3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G41_Periodo3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.G41_Periodo3Column), dt760_004.G41_Periodo3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The period fields are separate columns. Nothing in these accessors derives one period
        ''' from another or totals them, so writing one period here updates no other.
        ''' </summary>
        Public Property G41_Periodo2() As Long
            Get
                Return GetFieldlong(Me(dt760_004.G41_Periodo2Column), dt760_004.G41_Periodo2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.G41_Periodo2Column), Value, dt760_004.G41_Periodo2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G41_Periodo2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.G41_Periodo2Column), dt760_004.G41_Periodo2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G41_Periodo1() As Long
            Get
                ' Whatever an empty cell reads as is decided inside GetFieldlong. This getter adds
                ' no default of its own and returns the helper's result directly.
                Return GetFieldlong(Me(dt760_004.G41_Periodo1Column), dt760_004.G41_Periodo1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Every setter in this class calls SetField, and every Long getter calls
                ' GetFieldlong. A change to either helper therefore affects all matching fields of
                ' this row at once.
                SetField(Me(dt760_004.G41_Periodo1Column), Value, dt760_004.G41_Periodo1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G41_Periodo1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.G41_Periodo1Column), dt760_004.G41_Periodo1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The net-loss and taxable-income fields follow the same pattern as the period fields
        ''' above: a Long get/set plus a read-only bolNegative overload. A new amount field needs
        ''' both accessors and a matching ...Column property on the table.
        ''' </summary>
        Public Property G41_PerdNetta() As Long
            Get
                Return GetFieldlong(Me(dt760_004.G41_PerdNettaColumn), dt760_004.G41_PerdNettaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Because the value is a Long and the file uses Option Strict Off, a Double
                ' assigned here is converted implicitly, rounding halves to the nearest even
                ' number. So 2.5 stores 2 and 3.5 stores 4.
                SetField(Me(dt760_004.G41_PerdNettaColumn), Value, dt760_004.G41_PerdNettaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G41_PerdNetta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.G41_PerdNettaColumn), dt760_004.G41_PerdNettaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G41_ReddImp() As Long
            Get
                ' This getter and the one for G41_PerdNetta read unrelated cells. This row class
                ' enforces no relation between the two amounts.
                Return GetFieldlong(Me(dt760_004.G41_ReddImpColumn), dt760_004.G41_ReddImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.G41_ReddImpColumn), Value, dt760_004.G41_ReddImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G41_ReddImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.G41_ReddImpColumn), dt760_004.G41_ReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G41_PerdNettaRes() As Long
            Get
                Return GetFieldlong(Me(dt760_004.G41_PerdNettaResColumn), dt760_004.G41_PerdNettaResColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.G41_PerdNettaResColumn), Value, dt760_004.G41_PerdNettaResColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G41_PerdNettaRes(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.G41_PerdNettaResColumn), dt760_004.G41_PerdNettaResColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' G41_PerdNettaResTr has its own column, distinct from G41_PerdNettaResColumn despite the
        ''' shared prefix. Writing either one through these accessors leaves the other cell as it
        ''' was.
        ''' </summary>
        Public Property G41_PerdNettaResTr() As Long
            Get
                Return GetFieldlong(Me(dt760_004.G41_PerdNettaResTrColumn), dt760_004.G41_PerdNettaResTrColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.G41_PerdNettaResTrColumn), Value, dt760_004.G41_PerdNettaResTrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G41_PerdNettaResTr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.G41_PerdNettaResTrColumn), dt760_004.G41_PerdNettaResTrColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The fiscal code is the only text field here and goes through GetFieldString. It is also
        ''' the only field without a bolNegative overload.
        ''' </summary>
        Public Property G41_CodFis() As String
            Get
                ' Text reads go through GetFieldString, while the write reuses the same SetField
                ' as the Long fields. Only the read helper changes with the field's type.
                Return GetFieldString(Me(dt760_004.G41_CodFisColumn), dt760_004.G41_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Under Option Strict Off, a non-String value assigned here is converted to String
                ' before SetField sees it; for example, the number 5 arrives as "5".
                SetField(Me(dt760_004.G41_CodFisColumn), Value, dt760_004.G41_CodFisColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' From here on the properties drop the G41_ prefix but keep the paired accessors. Each
        ''' name must match a ...Column property on dt760_004 exactly.
        ''' </summary>
        Public Property SpManutComp() As Long
            Get
                ' SpManutComp and SpManutDedEs are stored and read on their own columns. Nothing
                ' in this class ties one amount to the other.
                Return GetFieldlong(Me(dt760_004.SpManutCompColumn), dt760_004.SpManutCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.SpManutCompColumn), Value, dt760_004.SpManutCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpManutComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.SpManutCompColumn), dt760_004.SpManutCompColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property SpManutDedEs() As Long
            Get
                Return GetFieldlong(Me(dt760_004.SpManutDedEsColumn), dt760_004.SpManutDedEsColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.SpManutDedEsColumn), Value, dt760_004.SpManutDedEsColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpManutDedEs(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.SpManutDedEsColumn), dt760_004.SpManutDedEsColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PatentBox_c2() As Long
            Get
                ' The _c2 suffix is part of the column property name, PatentBox_c2Column, and must
                ' be kept exactly wherever the field is referenced.
                Return GetFieldlong(Me(dt760_004.PatentBox_c2Column), dt760_004.PatentBox_c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.PatentBox_c2Column), Value, dt760_004.PatentBox_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PatentBox_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.PatentBox_c2Column), dt760_004.PatentBox_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Documentazione_c3() As Long
            Get
                ' As with PatentBox_c2, the _c3 suffix carries into Documentazione_c3Column. The
                ' property name and the column property name differ only by the trailing Column.
                Return GetFieldlong(Me(dt760_004.Documentazione_c3Column), dt760_004.Documentazione_c3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.Documentazione_c3Column), Value, dt760_004.Documentazione_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Documentazione_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.Documentazione_c3Column), dt760_004.Documentazione_c3Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property VarDimVal28_29_Ires() As Long
            Get
                ' Digits and underscores in VarDimVal28_29_Ires carry unchanged into
                ' VarDimVal28_29_IresColumn. Every accessor in this class relies on that
                ' name-plus-Column convention.
                Return GetFieldlong(Me(dt760_004.VarDimVal28_29_IresColumn), dt760_004.VarDimVal28_29_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.VarDimVal28_29_IresColumn), Value, dt760_004.VarDimVal28_29_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal28_29_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.VarDimVal28_29_IresColumn), dt760_004.VarDimVal28_29_IresColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RicAttSin_Forf() As Long
            Get
                ' The three _Forf fields share a suffix but no code. Each has its own column and
                ' its own getter, setter and overload.
                Return GetFieldlong(Me(dt760_004.RicAttSin_ForfColumn), dt760_004.RicAttSin_ForfColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.RicAttSin_ForfColumn), Value, dt760_004.RicAttSin_ForfColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicAttSin_Forf(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.RicAttSin_ForfColumn), dt760_004.RicAttSin_ForfColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RicAltreAtt_Forf() As Long
            Get
                Return GetFieldlong(Me(dt760_004.RicAltreAtt_ForfColumn), dt760_004.RicAltreAtt_ForfColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.RicAltreAtt_ForfColumn), Value, dt760_004.RicAltreAtt_ForfColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicAltreAtt_Forf(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.RicAltreAtt_ForfColumn), dt760_004.RicAltreAtt_ForfColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RicFontiRinno_Forf() As Long
            Get
                ' Like the other _Forf fields, this getter returns the helper's result for its own
                ' cell only. No sum over the group is formed here.
                Return GetFieldlong(Me(dt760_004.RicFontiRinno_ForfColumn), dt760_004.RicFontiRinno_ForfColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.RicFontiRinno_ForfColumn), Value, dt760_004.RicFontiRinno_ForfColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicFontiRinno_Forf(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_004.RicFontiRinno_ForfColumn), dt760_004.RicFontiRinno_ForfColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RicEno_Oleo() As Long
            Get
                ' RicEno_Oleo is the last field of the row class. A new field goes after its
                ' overload and before End Class, with a matching column property on the table.
                Return GetFieldlong(Me(dt760_004.RicEno_OleoColumn), dt760_004.RicEno_OleoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_004.RicEno_OleoColumn), Value, dt760_004.RicEno_OleoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicEno_Oleo(ByVal bolNegative As Boolean) As Long
            Get
                ' Calling RicEno_Oleo without an argument picks the parameterless getter instead,
                ' which calls GetFieldlong without the flag.
                Return GetFieldlong(Me(dt760_004.RicEno_OleoColumn), dt760_004.RicEno_OleoColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class


End Class
