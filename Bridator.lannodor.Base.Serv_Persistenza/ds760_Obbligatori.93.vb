Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each amount is exposed twice. This read-write form's getter is the same as the overload
        ''' below called with bolNegative False. The read-only overload lets the caller choose the
        ''' sign treatment. Keep both getters on the same column and column name, or the two forms
        ''' will disagree.
        ''' </summary>
        Public Overloads Property TR3IVRataTot_InF_21() As Decimal
            Get
                ' The column object selects the cell, and the column name is passed separately, so
                ' both must refer to the same column. Indexing a row by a DataColumn from another
                ' table raises ArgumentException in ADO.NET.
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_InF_21Column), dt760_032.TR3IVRataTot_InF_21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter still reads the current cell first, because Me(column) is evaluated
                ' as an argument before SetField runs. On a deleted row that read raises
                ' DeletedRowInaccessibleException, so a deleted row cannot be written through
                ' these properties either. No sign flag is passed here; sign treatment is a choice
                ' made only when reading.
                SetField(Me(dt760_032.TR3IVRataTot_InF_21Column), Value, dt760_032.TR3IVRataTot_InF_21Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is read-only because the sign flag exists only on the read path. A value
        ''' stored through the setter can be read back with either choice of bolNegative.
        ''' </summary>
        Public Overloads ReadOnly Property TR3IVRataTot_InF_21(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This overload passes the caller's flag through unchanged, and that is its only
                ' difference from the parameterless getter. VB picks the overload by argument
                ' count: row.TR3IVRataTot_InF_21 takes the form above, and
                ' row.TR3IVRataTot_InF_21(True) takes this one. Because this form has no setter,
                ' an assignment written with an argument does not compile.
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_InF_21Column), dt760_032.TR3IVRataTot_InF_21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _InF_, _SoF_ and _Add_ groups each pair a TR3IV and a TR3V column. Each one repeats
        ''' the same two-overload pattern on bridator own column.
        ''' </summary>
        Public Overloads Property TR3VRataTot_InF_21() As Decimal
            Get
                ' This getter reads the TR3V cell of the _InF_ pair, which is separate from the
                ' TR3IV cell above. Setting one of the two leaves the other unchanged.
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_InF_21Column), dt760_032.TR3VRataTot_InF_21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value is a non-nullable Decimal, so this setter cannot store DBNull. Assigning
                ' Nothing in VB converts to 0D, and SetField then receives zero, not an empty
                ' cell.
                SetField(Me(dt760_032.TR3VRataTot_InF_21Column), Value, dt760_032.TR3VRataTot_InF_21Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR3VRataTot_InF_21(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Suppose a row holds 150.00. Then row.TR3VRataTot_InF_21 and
                ' row.TR3VRataTot_InF_21(False) make the identical GetFieldDec call and return the
                ' same result. Only passing True can change what comes back.
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_InF_21Column), dt760_032.TR3VRataTot_InF_21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TR3IVRataTot_SoF_21() As Decimal
            Get
                ' The _SoF_ getters pass the literal False exactly as the _InF_ getters do. If
                ' that literal changed in one group only, plain reads of the groups would stop
                ' matching each other.
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_SoF_21Column), dt760_032.TR3IVRataTot_SoF_21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The column object and its name are both fetched from dt760_032 on each call, not
                ' cached in the row. If the column's ColumnName changes, both arguments still
                ' describe the same column.
                SetField(Me(dt760_032.TR3IVRataTot_SoF_21Column), Value, dt760_032.TR3IVRataTot_SoF_21Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR3IVRataTot_SoF_21(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the sign-selectable read of the TR3IV _SoF_ cell. It uses the same
                ' column expression as the getter and setter above, so all three stay on one cell.
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_SoF_21Column), dt760_032.TR3IVRataTot_SoF_21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TR3VRataTot_SoF_21() As Decimal
            Get
                ' This getter reads the TR3V half of the _SoF_ pair. It has the same column and
                ' the same False flag as its own setter and read-only form, and nothing is shared
                ' with the TR3IV property.
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_SoF_21Column), dt760_032.TR3VRataTot_SoF_21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Assigning through this setter is the only write path for this column in these
                ' properties. The read-only overload below has no setter, so it cannot change the
                ' cell.
                SetField(Me(dt760_032.TR3VRataTot_SoF_21Column), Value, dt760_032.TR3VRataTot_SoF_21Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR3VRataTot_SoF_21(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Callers that need the other sign treatment of this cell must use this overload
                ' with True. The parameterless form always passes False.
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_SoF_21Column), dt760_032.TR3VRataTot_SoF_21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TR3IVRataTot_Add_21() As Decimal
            Get
                ' The _Add_ group repeats the InF and SoF wiring exactly. This getter and its
                ' setter below both index dt760_032.TR3IVRataTot_Add_21Column.
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_Add_21Column), dt760_032.TR3IVRataTot_Add_21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' As with every setter here, the stored Decimal is what later reads see. Any sign
                ' handling happens on the way out, so code writing a value must not apply the
                ' read-time sign itself.
                SetField(Me(dt760_032.TR3IVRataTot_Add_21Column), Value, dt760_032.TR3IVRataTot_Add_21Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR3IVRataTot_Add_21(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This read-only overload differs from the getter above only by forwarding
                ' bolNegative instead of False.
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_Add_21Column), dt760_032.TR3IVRataTot_Add_21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TR3VRataTot_Add_21() As Decimal
            Get
                ' This getter reads the TR3V column of the _Add_ pair, the last of the three
                ' paired groups.
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_Add_21Column), dt760_032.TR3VRataTot_Add_21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' If this line named a different column from the getter above, a written value
                ' would not be what the plain getter returns. A setter and its getter must index
                ' the same column.
                SetField(Me(dt760_032.TR3VRataTot_Add_21Column), Value, dt760_032.TR3VRataTot_Add_21Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TR3VRataTot_Add_21(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the last of the paired TR3IV and TR3V amounts. The ImpSos22 columns
                ' below use the same two-overload layout.
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_Add_21Column), dt760_032.TR3VRataTot_Add_21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The numbered ImpSos22 amounts follow the same pattern. Adding a column means adding both
        ''' overloads and passing False from the parameterless getter, so that plain reads stay
        ''' consistent with the rest.
        ''' </summary>
        Public Overloads Property ImpSos22_Q09_3() As Decimal
            Get
                ' As in the paired groups, the plain getter fixes the flag at False.
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q09_3Column), dt760_032.ImpSos22_Q09_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' This writes the ImpSos22_Q09_3 cell only. The _4 and _5 columns that follow are
                ' independent cells with their own setters.
                SetField(Me(dt760_032.ImpSos22_Q09_3Column), Value, dt760_032.ImpSos22_Q09_3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSos22_Q09_3(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the sign-selectable read of ImpSos22_Q09_3, built from the same column
                ' expression as the setter above.
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q09_3Column), dt760_032.ImpSos22_Q09_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ImpSos22_Q09_4() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q09_4Column), dt760_032.ImpSos22_Q09_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Assigning 0 here stores zero in this cell. Nothing in this property clears it or
                ' marks it empty.
                SetField(Me(dt760_032.ImpSos22_Q09_4Column), Value, dt760_032.ImpSos22_Q09_4Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSos22_Q09_4(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This overload passes bolNegative for ImpSos22_Q09_4, leaving the choice to the
                ' caller.
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q09_4Column), dt760_032.ImpSos22_Q09_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ImpSos22_Q09_5() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q09_5Column), dt760_032.ImpSos22_Q09_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos22_Q09_5Column), Value, dt760_032.ImpSos22_Q09_5Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSos22_Q09_5(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Q09_5 is the third of three consecutive Q09 columns, each with its own getter,
                ' setter and read-only overload.
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q09_5Column), dt760_032.ImpSos22_Q09_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ImpSos22_Q14_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q14_3Column), dt760_032.ImpSos22_Q14_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Q14 setters write ImpSos22_Q14_3, _4 and _5 in the same way as the Q09 ones.
                SetField(Me(dt760_032.ImpSos22_Q14_3Column), Value, dt760_032.ImpSos22_Q14_3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSos22_Q14_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q14_3Column), dt760_032.ImpSos22_Q14_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ImpSos22_Q14_4() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q14_4Column), dt760_032.ImpSos22_Q14_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos22_Q14_4Column), Value, dt760_032.ImpSos22_Q14_4Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSos22_Q14_4(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the read-only overload for ImpSos22_Q14_4; only the flag argument
                ' differs from its plain getter.
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q14_4Column), dt760_032.ImpSos22_Q14_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ImpSos22_Q14_5() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q14_5Column), dt760_032.ImpSos22_Q14_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos22_Q14_5Column), Value, dt760_032.ImpSos22_Q14_5Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSos22_Q14_5(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This read-only overload closes the Q14 set. Each of these three columns is read
                ' through its own column object.
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q14_5Column), dt760_032.ImpSos22_Q14_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ImpSos22_Q19_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q19_3Column), dt760_032.ImpSos22_Q19_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' This setter writes ImpSos22_Q19_3 only. The Ires property below needs its own
                ' assignment if both amounts are to change.
                SetField(Me(dt760_032.ImpSos22_Q19_3Column), Value, dt760_032.ImpSos22_Q19_3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSos22_Q19_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q19_3Column), dt760_032.ImpSos22_Q19_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property reads and writes bridator own column, not the ImpSos22_Q19_3 column above, so
        ''' the two amounts are set separately.
        ''' </summary>
        Public Overloads Property ImpSos22_Q19_3Ires() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q19_3IresColumn), dt760_032.ImpSos22_Q19_3IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos22_Q19_3IresColumn), Value, dt760_032.ImpSos22_Q19_3IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSos22_Q19_3Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The sign flag is forwarded to the Ires column here, so a caller may read the
                ' Q19_3 and Q19_3Ires amounts with different sign choices.
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q19_3IresColumn), dt760_032.ImpSos22_Q19_3IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ImpSos22_Q24_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q24_3Column), dt760_032.ImpSos22_Q24_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' ImpSos22_Q24_3 has no _4 or _5 counterpart in these properties; only this one
                ' column is exposed.
                SetField(Me(dt760_032.ImpSos22_Q24_3Column), Value, dt760_032.ImpSos22_Q24_3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSos22_Q24_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q24_3Column), dt760_032.ImpSos22_Q24_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ImpSos22_Q52_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q52_3Column), dt760_032.ImpSos22_Q52_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos22_Q52_3Column), Value, dt760_032.ImpSos22_Q52_3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSos22_Q52_3(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the read-only overload for ImpSos22_Q52_3, which, like Q24_3, is a
                ' single column with its own pair of overloads.
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q52_3Column), dt760_032.ImpSos22_Q52_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ImpSos22_Q58_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q58_2Column), dt760_032.ImpSos22_Q58_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Q58 is the only ImpSos22 column here with the suffix _2. It is written like the
                ' others, so a value stored here is read back by both overloads.
                SetField(Me(dt760_032.ImpSos22_Q58_2Column), Value, dt760_032.ImpSos22_Q58_2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSos22_Q58_2(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the final read-only overload. Any column added after it needs both
                ' overloads, with the plain getter passing False.
                Return GetFieldDec(Me(dt760_032.ImpSos22_Q58_2Column), dt760_032.ImpSos22_Q58_2Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
