' Exposes the Long columns of one table row as typed properties on a row class nested inside the
' partial dataset class. Every column has a read/write property, and a read-only overload of the
' same name that takes bolNegative. F6_CompPos_RettifUni is the one column here with only the
' read-only overload. All reads follow one path: the row's cell, found through its column object,
' goes to GetFieldlong with that column's name and a flag, and the flag is False in every
' parameterless getter. All writes follow one path: the cell's current content, the new Long and
' the column name go to SetField. Each accessor touches exactly one column and calls no other
' property, so the properties can be read and written in any order.
Partial Public Class ds760_357
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_357Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '''''''''''''''''''CAMPI ELABOORATI''''''''''''''''''''
        Public ReadOnly Property F6_CompPos_RettifUni(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only form that lets the caller choose how a negative stored value is
                ' handled. bolNegative is passed unchanged to GetFieldlong along with the column
                ' and bridator name.
                Return GetFieldlong(Me.Item(dt760_357.F6_CompPos_RettifUniColumn), dt760_357.F6_CompPos_RettifUniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each column is exposed as a pair: this property for normal reads and writes, and the
        ''' Boolean overload below for reads where the caller picks the flag.
        ''' </summary>
        Public Property F6_CompPos_AccantUni() As Long
            Get
                ' Because the flag here is the literal False, this getter builds the same call as
                ' F6_CompPos_AccantUni(False). Passing True to the overload is the only way to
                ' change the third argument.
                Return GetFieldlong(Me.Item(dt760_357.F6_CompPos_AccantUniColumn), dt760_357.F6_CompPos_AccantUniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter stores any Long as given, with no sign or range check in this class.
                ' The column object and bridator ColumnName must come from the same column, so keep
                ' them paired when copying this pattern for a new field.
                SetField(Me.Item(dt760_357.F6_CompPos_AccantUniColumn), Value, dt760_357.F6_CompPos_AccantUniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows this overload to share the name because bridator parameter list differs. It has no
        ''' setter, so writes to this column always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property F6_CompPos_AccantUni(ByVal bolNegative As Boolean) As Long
            Get
                ' Me.Item is evaluated as an argument before GetFieldlong runs. So any exception
                ' from reading the cell is raised before bolNegative is ever looked at.
                Return GetFieldlong(Me.Item(dt760_357.F6_CompPos_AccantUniColumn), dt760_357.F6_CompPos_AccantUniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Despite its name, this total is a stored cell and not a computed one. No accessor in
        ''' this class updates it when the other F6_CompPos values change.
        ''' </summary>
        Public Property F6_CompPos_TotUnico() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F6_CompPos_TotUnicoColumn), dt760_357.F6_CompPos_TotUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The argument order differs between the two helpers. SetField takes the current
                ' cell content, then the new value, then the name, while GetFieldlong takes the
                ' cell, then the name, then the flag.
                SetField(Me.Item(dt760_357.F6_CompPos_TotUnicoColumn), Value, dt760_357.F6_CompPos_TotUnicoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads the same TotUnico cell as the getter above, with the caller's flag
        ''' in place of the fixed False.
        ''' </summary>
        Public ReadOnly Property F6_CompPos_TotUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F6_CompPos_TotUnicoColumn), dt760_357.F6_CompPos_TotUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes here use only F7_PlusvAut_c1Column, for the cell, for the name passed
        ''' to the helper, and in both accessors.
        ''' </summary>
        Public Property F7_PlusvAut_c1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F7_PlusvAut_c1Column), dt760_357.F7_PlusvAut_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only this column's cell and name are handed to SetField. Setting a value here
                ' therefore leaves F7_PlusvAut, read below, as it was.
                SetField(Me.Item(dt760_357.F7_PlusvAut_c1Column), Value, dt760_357.F7_PlusvAut_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F7_PlusvAut_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F7_PlusvAut_c1Column), dt760_357.F7_PlusvAut_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read and written on bridator own, with no link to F7_PlusvAut_c1 in this class.
        ''' </summary>
        Public Property F7_PlusvAut() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F7_PlusvAutColumn), dt760_357.F7_PlusvAutColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_357.F7_PlusvAutColumn), Value, dt760_357.F7_PlusvAutColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calling F7_PlusvAut(False) returns the same as the parameterless F7_PlusvAut, since the
        ''' two build identical calls.
        ''' </summary>
        Public ReadOnly Property F7_PlusvAut(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F7_PlusvAutColumn), dt760_357.F7_PlusvAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F8_ContrAut follows the same pattern: one column, a read/write form with a fixed False
        ''' flag, and a read-only form with a caller flag.
        ''' </summary>
        Public Property F8_ContrAut() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F8_ContrAutColumn), dt760_357.F8_ContrAutColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The stored value is the Long passed in. No rounding or conversion is applied
                ' before it reaches SetField.
                SetField(Me.Item(dt760_357.F8_ContrAutColumn), Value, dt760_357.F8_ContrAutColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F8_ContrAut(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F8_ContrAutColumn), dt760_357.F8_ContrAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The TOT suffix does not make this a sum: the getter returns whatever was last stored in
        ''' F9_RedDetTOTColumn, and nothing here aggregates other cells.
        ''' </summary>
        Public Property F9_RedDetTOT() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F9_RedDetTOTColumn), dt760_357.F9_RedDetTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_357.F9_RedDetTOTColumn), Value, dt760_357.F9_RedDetTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F9_RedDetTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F9_RedDetTOTColumn), dt760_357.F9_RedDetTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like F9_RedDetTOT, this TOT column is stored and set directly by callers. No other
        ''' property in the row writes to it.
        ''' </summary>
        Public Property F10_ReddImmobiliTOT() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F10_ReddImmobiliTOTColumn), dt760_357.F10_ReddImmobiliTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_357.F10_ReddImmobiliTOTColumn), Value, dt760_357.F10_ReddImmobiliTOTColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The same cell and column name are used as in F10_ReddImmobiliTOT above, so the two forms
        ''' can differ only through the flag.
        ''' </summary>
        Public ReadOnly Property F10_ReddImmobiliTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F10_ReddImmobiliTOTColumn), dt760_357.F10_ReddImmobiliTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F11_SpeImmobili is independent of F10_ReddImmobiliTOT in this class: each reads and
        ''' writes its own column only.
        ''' </summary>
        Public Property F11_SpeImmobili() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F11_SpeImmobiliColumn), dt760_357.F11_SpeImmobiliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_357.F11_SpeImmobiliColumn), Value, dt760_357.F11_SpeImmobiliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F11_SpeImmobili(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F11_SpeImmobiliColumn), dt760_357.F11_SpeImmobiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F12_AdegParStudi and F12_RicNoAnnotati share the F12 prefix but map to separate columns,
        ''' and setting one never changes the other here.
        ''' </summary>
        Public Property F12_AdegParStudi() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F12_AdegParStudiColumn), dt760_357.F12_AdegParStudiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_357.F12_AdegParStudiColumn), Value, dt760_357.F12_AdegParStudiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F12_AdegParStudi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F12_AdegParStudiColumn), dt760_357.F12_AdegParStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The second F12 column. Its accessors repeat the pattern with F12_RicNoAnnotatiColumn in
        ''' all three places where a column is named.
        ''' </summary>
        Public Property F12_RicNoAnnotati() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F12_RicNoAnnotatiColumn), dt760_357.F12_RicNoAnnotatiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_357.F12_RicNoAnnotatiColumn), Value, dt760_357.F12_RicNoAnnotatiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F12_RicNoAnnotati(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F12_RicNoAnnotatiColumn), dt760_357.F12_RicNoAnnotatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The name F13_Rim92_92b_93_94 must match the column member exactly, because the column
        ''' object is referenced by that member name in both the getter and the setter.
        ''' </summary>
        Public Property F13_Rim92_92b_93_94() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F13_Rim92_92b_93_94Column), dt760_357.F13_Rim92_92b_93_94Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_357.F13_Rim92_92b_93_94Column), Value, dt760_357.F13_Rim92_92b_93_94Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F13_Rim92_92b_93_94(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F13_Rim92_92b_93_94Column), dt760_357.F13_Rim92_92b_93_94Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F14_CompAmmNoCorr is a plain stored Long with the usual getter, setter and flag
        ''' overload. The setter applies no range limits.
        ''' </summary>
        Public Property F14_CompAmmNoCorr() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F14_CompAmmNoCorrColumn), dt760_357.F14_CompAmmNoCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_357.F14_CompAmmNoCorrColumn), Value, dt760_357.F14_CompAmmNoCorrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F14_CompAmmNoCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F14_CompAmmNoCorrColumn), dt760_357.F14_CompAmmNoCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F15_IntArt_96_61 and F15_IntTOT below are separate columns. Storing a value here does
        ''' not add it into F15_IntTOT.
        ''' </summary>
        Public Property F15_IntArt_96_61() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F15_IntArt_96_61Column), dt760_357.F15_IntArt_96_61Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_357.F15_IntArt_96_61Column), Value, dt760_357.F15_IntArt_96_61Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F15_IntArt_96_61(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F15_IntArt_96_61Column), dt760_357.F15_IntArt_96_61Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This total is read as stored. A caller that changes F15_IntArt_96_61 sees no change here
        ''' unless it also sets this property.
        ''' </summary>
        Public Property F15_IntTOT() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F15_IntTOTColumn), dt760_357.F15_IntTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_357.F15_IntTOTColumn), Value, dt760_357.F15_IntTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F15_IntTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F15_IntTOTColumn), dt760_357.F15_IntTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F16_ImpIndedTOT follows the same pattern, with its column object named three times: in
        ''' Item, in the getter's ColumnName and in the setter's ColumnName.
        ''' </summary>
        Public Property F16_ImpIndedTOT() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F16_ImpIndedTOTColumn), dt760_357.F16_ImpIndedTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_357.F16_ImpIndedTOTColumn), Value, dt760_357.F16_ImpIndedTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F16_ImpIndedTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F16_ImpIndedTOTColumn), dt760_357.F16_ImpIndedTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column and F17_OneriTOT are separate, and each setter touches only bridator own column.
        ''' </summary>
        Public Property F17_Oneri_c1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F17_Oneri_c1Column), dt760_357.F17_Oneri_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_357.F17_Oneri_c1Column), Value, dt760_357.F17_Oneri_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F17_Oneri_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F17_Oneri_c1Column), dt760_357.F17_Oneri_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F17_OneriTOT() As Long
            Get
                ' The parameterless getter fixes the flag at False, so callers that need the other
                ' behaviour must use F17_OneriTOT(True).
                Return GetFieldlong(Me.Item(dt760_357.F17_OneriTOTColumn), dt760_357.F17_OneriTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_357.F17_OneriTOTColumn), Value, dt760_357.F17_OneriTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F17_OneriTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F17_OneriTOTColumn), dt760_357.F17_OneriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' To add a column after this one, copy both this property and its Boolean overload. Then
        ''' change every column reference in both, or the cell read and the name passed to the
        ''' helpers will point at different columns.
        ''' </summary>
        Public Property F18_SpeseArt164() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_357.F18_SpeseArt164Column), dt760_357.F18_SpeseArt164Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_357.F18_SpeseArt164Column), Value, dt760_357.F18_SpeseArt164Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F18_SpeseArt164(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last accessor in the row class. Its overload resolves to the same
                ' helper call shape as every other overload above.
                Return GetFieldlong(Me.Item(dt760_357.F18_SpeseArt164Column), dt760_357.F18_SpeseArt164Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
