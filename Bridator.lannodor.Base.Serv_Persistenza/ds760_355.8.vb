' Adds Long accessors to the typed row of ds760_355 for the F10 to F21 columns of dt760_355, with
' a read-write property and a read-only overload taking bolNegative for each column. Every getter
' takes the row's stored value for the column through the row's default indexer and passes it to
' GetFieldlong, along with the column's name and a flag. Every setter passes the stored value, the
' new value and the column name to SetField. Each property reads and writes only its own column,
' so parts and totals are stored independently.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_355
    Inherits DataSetBase

    Partial Public Class _760_355Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless getter always passes False as the flag, so reading F10_ReddImmobiliTOT
        ''' gives the same result as reading F10_ReddImmobiliTOT(False) on the same row.
        ''' </summary>
        Public Property F10_ReddImmobiliTOT() As Long
            Get
                ' The column object both indexes the row and supplies the name passed alongside
                ' it, so the two arguments always refer to the same column; keep them paired if
                ' the column is swapped.
                Return GetFieldlong(Me(dt760_355.F10_ReddImmobiliTOTColumn), dt760_355.F10_ReddImmobiliTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current stored value is read through the indexer before SetField is called,
                ' so SetField gets the old value, the new value and the column name together; no
                ' check on the new Long is made here.
                SetField(Me(dt760_355.F10_ReddImmobiliTOTColumn), value, dt760_355.F10_ReddImmobiliTOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets a parameterised property overload the parameterless one by signature, so callers
        ''' choose this form by supplying bolNegative; it is read-only because only the
        ''' parameterless form has a setter.
        ''' </summary>
        Public ReadOnly Property F10_ReddImmobiliTOT(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged as GetFieldlong's third argument; this
                ' overload differs from the plain getter only in that argument.
                Return GetFieldlong(Me(dt760_355.F10_ReddImmobiliTOTColumn), dt760_355.F10_ReddImmobiliTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as F10: plain getter with False, setter through SetField, and a bolNegative
        ''' overload, all bound to F11_SpeImmobiliColumn.
        ''' </summary>
        Public Property F11_SpeImmobili() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F11_SpeImmobiliColumn), dt760_355.F11_SpeImmobiliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F11_SpeImmobiliColumn), value, dt760_355.F11_SpeImmobiliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F11_SpeImmobili(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F11_SpeImmobiliColumn), dt760_355.F11_SpeImmobiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F12_AdegParStudi and F12_RicNoAnnotati share the F12 prefix but use separate columns, so
        ''' setting one leaves the other unchanged.
        ''' </summary>
        Public Property F12_AdegParStudi() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F12_AdegParStudiColumn), dt760_355.F12_AdegParStudiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F12_AdegParStudiColumn), value, dt760_355.F12_AdegParStudiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F12_AdegParStudi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F12_AdegParStudiColumn), dt760_355.F12_AdegParStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes only F12_RicNoAnnotatiColumn; nothing here combines it with
        ''' F12_AdegParStudi.
        ''' </summary>
        Public Property F12_RicNoAnnotati() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F12_RicNoAnnotatiColumn), dt760_355.F12_RicNoAnnotatiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F12_RicNoAnnotatiColumn), value, dt760_355.F12_RicNoAnnotatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F12_RicNoAnnotati(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F12_RicNoAnnotatiColumn), dt760_355.F12_RicNoAnnotatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The digits in this name are part of the identifier and map to F13_Rim92_92b_93_94Column
        ''' only.
        ''' </summary>
        Public Property F13_Rim92_92b_93_94() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F13_Rim92_92b_93_94Column), dt760_355.F13_Rim92_92b_93_94Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F13_Rim92_92b_93_94Column), value, dt760_355.F13_Rim92_92b_93_94Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F13_Rim92_92b_93_94(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F13_Rim92_92b_93_94Column), dt760_355.F13_Rim92_92b_93_94Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to F14_CompAmmNoCorrColumn; a value written here comes back from both getters,
        ''' since both read the same stored column value.
        ''' </summary>
        Public Property F14_CompAmmNoCorr() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F14_CompAmmNoCorrColumn), dt760_355.F14_CompAmmNoCorrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F14_CompAmmNoCorrColumn), value, dt760_355.F14_CompAmmNoCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F14_CompAmmNoCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F14_CompAmmNoCorrColumn), dt760_355.F14_CompAmmNoCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Only the column is named after the article number; F15_IntTOT is not updated when this
        ''' value changes.
        ''' </summary>
        Public Property F15_IntArt_96_61() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F15_IntArt_96_61Column), dt760_355.F15_IntArt_96_61Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F15_IntArt_96_61Column), value, dt760_355.F15_IntArt_96_61Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F15_IntArt_96_61(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F15_IntArt_96_61Column), dt760_355.F15_IntArt_96_61Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F15_IntTOT is stored in bridator own column and read independently of F15_IntArt_96_61.
        ''' Nothing in this class keeps the two in step, so writing one leaves the other as it
        ''' was.
        ''' </summary>
        Public Property F15_IntTOT() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F15_IntTOTColumn), dt760_355.F15_IntTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F15_IntTOTColumn), value, dt760_355.F15_IntTOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Follows the same flag rule as the other overloads: F15_IntTOT(False) and F15_IntTOT read
        ''' identically.
        ''' </summary>
        Public ReadOnly Property F15_IntTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F15_IntTOTColumn), dt760_355.F15_IntTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F16 has only this total column in the class, so it is read and written directly with no
        ''' component columns beside it.
        ''' </summary>
        Public Property F16_ImpIndedTOT() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F16_ImpIndedTOTColumn), dt760_355.F16_ImpIndedTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F16_ImpIndedTOTColumn), value, dt760_355.F16_ImpIndedTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F16_ImpIndedTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F16_ImpIndedTOTColumn), dt760_355.F16_ImpIndedTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F17_Oneri_c1 is a component column; F17_OneriTOT is separate and is not derived from it
        ''' here, so code that changes this value must update the total itself if they must agree.
        ''' </summary>
        Public Property F17_Oneri_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F17_Oneri_c1Column), dt760_355.F17_Oneri_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F17_Oneri_c1Column), value, dt760_355.F17_Oneri_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F17_Oneri_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F17_Oneri_c1Column), dt760_355.F17_Oneri_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads the stored total as is rather than adding up F17 components, so a stale total
        ''' stays stale until this setter runs.
        ''' </summary>
        Public Property F17_OneriTOT() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F17_OneriTOTColumn), dt760_355.F17_OneriTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F17_OneriTOTColumn), value, dt760_355.F17_OneriTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F17_OneriTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F17_OneriTOTColumn), dt760_355.F17_OneriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to F18_SpeseArt164Column with the same getter, setter and bolNegative overload
        ''' pattern as the other columns.
        ''' </summary>
        Public Property F18_SpeseArt164() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F18_SpeseArt164Column), dt760_355.F18_SpeseArt164Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F18_SpeseArt164Column), value, dt760_355.F18_SpeseArt164Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F18_SpeseArt164(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F18_SpeseArt164Column), dt760_355.F18_SpeseArt164Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Neg in this name is part of the column name; the sign handling for reads still comes
        ''' only from the bolNegative flag passed to GetFieldlong.
        ''' </summary>
        Public Property F19_MinusvNeg() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F19_MinusvNegColumn), dt760_355.F19_MinusvNegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F19_MinusvNegColumn), value, dt760_355.F19_MinusvNegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F19_MinusvNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F19_MinusvNegColumn), dt760_355.F19_MinusvNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F19_MinusvTOT is kept in its own column and is not computed from F19_MinusvNeg; each is
        ''' set through its own setter.
        ''' </summary>
        Public Property F19_MinusvTOT() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F19_MinusvTOTColumn), dt760_355.F19_MinusvTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F19_MinusvTOTColumn), value, dt760_355.F19_MinusvTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F19_MinusvTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F19_MinusvTOTColumn), dt760_355.F19_MinusvTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F20 has this single column; its value moves only through this property's setter or
        ''' through other code writing the same column.
        ''' </summary>
        Public Property F20_MinusvEsenti() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F20_MinusvEsentiColumn), dt760_355.F20_MinusvEsentiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F20_MinusvEsentiColumn), value, dt760_355.F20_MinusvEsentiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F20_MinusvEsenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F20_MinusvEsentiColumn), dt760_355.F20_MinusvEsentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The c1 component of F21; writing it does not change F21_AmmNoDed104 or F21_AmmNoDedTOT.
        ''' </summary>
        Public Property F21_AmmNoDed_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F21_AmmNoDed_c1Column), dt760_355.F21_AmmNoDed_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F21_AmmNoDed_c1Column), value, dt760_355.F21_AmmNoDed_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F21_AmmNoDed_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F21_AmmNoDed_c1Column), dt760_355.F21_AmmNoDed_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The second F21 component, stored apart from F21_AmmNoDed_c1; for example, setting this
        ''' to 300 and F21_AmmNoDed_c1 to 200 leaves F21_AmmNoDedTOT at whatever was stored before
        ''' until 500 is written to it.
        ''' </summary>
        Public Property F21_AmmNoDed104() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F21_AmmNoDed104Column), dt760_355.F21_AmmNoDed104Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F21_AmmNoDed104Column), value, dt760_355.F21_AmmNoDed104Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F21_AmmNoDed104(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F21_AmmNoDed104Column), dt760_355.F21_AmmNoDed104Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F21_AmmNoDedTOT has bridator own column next to F21_AmmNoDed_c1 and F21_AmmNoDed104. Any
        ''' total across them has to be written explicitly through this setter.
        ''' </summary>
        Public Property F21_AmmNoDedTOT() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F21_AmmNoDedTOTColumn), dt760_355.F21_AmmNoDedTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F21_AmmNoDedTOTColumn), value, dt760_355.F21_AmmNoDedTOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of the F21 total, matching the other overloads in routing bolNegative
        ''' straight through.
        ''' </summary>
        Public ReadOnly Property F21_AmmNoDedTOT(ByVal bolNegative As Boolean) As Long
            Get
                ' Last accessor in the row class; any new column added to dt760_355 needs its own
                ' pair of properties following this same pattern to be reachable as a Long.
                Return GetFieldlong(Me(dt760_355.F21_AmmNoDedTOTColumn), dt760_355.F21_AmmNoDedTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
