Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_358
    Inherits DataSetBase

    Partial Public Class _760_358Row
        Inherits DataRowBase

        ''' <summary>
        ''' The three key properties are Strings read through GetFieldString and have no sign
        ''' overload. ChiavePadre, ChiaveCustom and ChiaveMov all follow this pattern.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                ' The cell value and the column name passed to the helper come from the same
                ' column object, so they cannot refer to different columns.
                Return Me.GetFieldString(Me(Me.dt760_358.ChiavePadreColumn), Me.dt760_358.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter reads the cell's current value through the DataRow indexer before
                ' calling SetField, so SetField gets the old value, the new value and the column
                ' name together. On a row in the Deleted state that read throws
                ' DeletedRowInaccessibleException, so the setter fails before SetField runs.
                Me.SetField(Me(Me.dt760_358.ChiavePadreColumn), value, Me.dt760_358.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Both accessors use ChiaveCustomColumn. If this property is copied for another column,
        ''' change the column in the getter and the setter together, or reads and writes will land
        ''' on different cells.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                ' The DataRow indexer throws ArgumentException when it is given a column object
                ' that belongs to another table, so the column passed here must come from this
                ' row's own table.
                Return Me.GetFieldString(Me(Me.dt760_358.ChiaveCustomColumn), Me.dt760_358.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The cell is located by the column object, not by ColumnName. Renaming the column
                ' changes only the name string the helper receives, and the lookup keeps working.
                Me.SetField(Me(Me.dt760_358.ChiaveCustomColumn), value, Me.dt760_358.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiaveMov is the third key string. Nothing in this class checks that the three keys are
        ''' non-empty or that they are unique together.
        ''' </summary>
        Public Property ChiaveMov() As String
            Get
                ' An unset cell comes back from the indexer as DBNull.Value, not Nothing, and that
                ' object is what GetFieldString receives.
                Return Me.GetFieldString(Me(Me.dt760_358.ChiaveMovColumn), Me.dt760_358.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_358.ChiaveMovColumn), value, Me.dt760_358.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G1_Codif is read and written like the key strings, through GetFieldString and SetField,
        ''' but it is not one of the three keys named in the summary above.
        ''' </summary>
        Public Property G1_Codif() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G1_CodifColumn), Me.dt760_358.G1_CodifColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_358.G1_CodifColumn), value, Me.dt760_358.G1_CodifColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is stored as Short and read through GetFieldShort, so it holds only -32768 to 32767
        ''' and has no bolNegative overload. A wider value must be converted by the caller, and the
        ''' Visual Basic conversion to Short throws an OverflowException when the value does not
        ''' fit, as with 40000.
        ''' </summary>
        Public Property G1_CausaEsclStudi() As Short
            Get
                ' As with the strings, an unset cell reaches GetFieldShort as DBNull.Value. Any
                ' default value for that case comes from the helper, not from this property.
                Return Me.GetFieldShort(Me(Me.dt760_358.G1_CausaEsclStudiColumn), Me.dt760_358.G1_CausaEsclStudiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_358.G1_CausaEsclStudiColumn), value, Me.dt760_358.G1_CausaEsclStudiColumn.ColumnName)
            End Set
        End Property

        Public Property G2_RicArt85_c1() As Long
            Get
                ' The row caches no value. Every read goes back to the indexer, so a write through
                ' the setter is seen by the next read of either overload.
                Return Me.GetFieldLong(Me(Me.dt760_358.G2_RicArt85_c1Column), Me.dt760_358.G2_RicArt85_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Setters write the value as given, with no range or sign check in this class.
                ' Zero, negative values and Long.MaxValue all reach SetField unchanged.
                Me.SetField(Me(Me.dt760_358.G2_RicArt85_c1Column), value, Me.dt760_358.G2_RicArt85_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload passes bolNegative to GetFieldLong unchanged. The parameterless
        ''' getter makes the same call with False, so G2_RicArt85_c1(False) and G2_RicArt85_c1
        ''' return the same value. The overload has no setter, so any value read with True can only
        ''' be written back through the parameterless property, whose setter takes no bolNegative
        ''' argument. Every Long amount in this row follows this pairing except G8_RimFinaliArt92.
        ''' </summary>
        Public ReadOnly Property G2_RicArt85_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' This getter uses the same column object as the parameterless getter above, and
                ' only the third argument differs. With Option Strict Off, a numeric argument
                ' converts through CBool, so 0 passes False and any nonzero number passes True.
                Return Me.GetFieldLong(Me(Me.dt760_358.G2_RicArt85_c1Column), Me.dt760_358.G2_RicArt85_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A Visual Basic property can be overloaded by its parameter list, so G2_RicArt85_DedForf
        ''' and G2_RicArt85_DedForf(True) resolve to different members. Assigning to the form with
        ''' an argument does not compile, because that overload is ReadOnly.
        ''' </summary>
        Public Property G2_RicArt85_DedForf() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G2_RicArt85_DedForfColumn), Me.dt760_358.G2_RicArt85_DedForfColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' A caller converting a fractional amount into this Long gets Visual Basic
                ' rounding, where halves go to the even integer: CLng(1234.5) stores 1234 and
                ' CLng(1235.5) stores 1236.
                Me.SetField(Me(Me.dt760_358.G2_RicArt85_DedForfColumn), value, Me.dt760_358.G2_RicArt85_DedForfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_RicArt85_DedForf(ByVal bolNegative As Boolean) As Long
            Get
                ' If this overload pointed at a different column than its read-write partner,
                ' reads with False here and through the plain getter would return different
                ' amounts, and no error would be raised.
                Return Me.GetFieldLong(Me(Me.dt760_358.G2_RicArt85_DedForfColumn), Me.dt760_358.G2_RicArt85_DedForfColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter, the setter and the overload below all use G2_RicAttSin_ForfColumn, and they
        ''' must stay on that one column.
        ''' </summary>
        Public Property G2_RicAttSin_Forf() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G2_RicAttSin_ForfColumn), Me.dt760_358.G2_RicAttSin_ForfColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G2_RicAttSin_ForfColumn), value, Me.dt760_358.G2_RicAttSin_ForfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_RicAttSin_Forf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G2_RicAttSin_ForfColumn), Me.dt760_358.G2_RicAttSin_ForfColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property follows the same three-accessor shape as the amounts above. All three
        ''' accessors reference G2_RicAltreAtt_ForfColumn.
        ''' </summary>
        Public Property G2_RicAltreAtt_Forf() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G2_RicAltreAtt_ForfColumn), Me.dt760_358.G2_RicAltreAtt_ForfColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G2_RicAltreAtt_ForfColumn), value, Me.dt760_358.G2_RicAltreAtt_ForfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_RicAltreAtt_Forf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G2_RicAltreAtt_ForfColumn), Me.dt760_358.G2_RicAltreAtt_ForfColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property name ends in _For, and the column it reads is G2_RicFontiRinno_ForColumn,
        ''' spelled the same way. Keep the spellings matched when editing.
        ''' </summary>
        Public Property G2_RicFontiRinno_For() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G2_RicFontiRinno_ForColumn), Me.dt760_358.G2_RicFontiRinno_ForColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G2_RicFontiRinno_ForColumn), value, Me.dt760_358.G2_RicFontiRinno_ForColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_RicFontiRinno_For(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G2_RicFontiRinno_ForColumn), Me.dt760_358.G2_RicFontiRinno_ForColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes of G2_RicEno_Oleo go only through G2_RicEno_OleoColumn, so this
        ''' property does not affect any other amount in the row.
        ''' </summary>
        Public Property G2_RicEno_Oleo() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G2_RicEno_OleoColumn), Me.dt760_358.G2_RicEno_OleoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G2_RicEno_OleoColumn), value, Me.dt760_358.G2_RicEno_OleoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_RicEno_Oleo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G2_RicEno_OleoColumn), Me.dt760_358.G2_RicEno_OleoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G2_RicArt85_c2 is a separate column from G2_RicArt85_c1. The names differ only in their
        ''' suffix, so a copy-paste slip between them still compiles and still type-checks.
        ''' </summary>
        Public Property G2_RicArt85_c2() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G2_RicArt85_c2Column), Me.dt760_358.G2_RicArt85_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G2_RicArt85_c2Column), value, Me.dt760_358.G2_RicArt85_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G2_RicArt85_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G2_RicArt85_c2Column), Me.dt760_358.G2_RicArt85_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G3_AltriRicavi is stored as a Long amount and has the usual read-only overload below.
        ''' </summary>
        Public Property G3_AltriRicavi() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G3_AltriRicaviColumn), Me.dt760_358.G3_AltriRicaviColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G3_AltriRicaviColumn), value, Me.dt760_358.G3_AltriRicaviColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G3_AltriRicavi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G3_AltriRicaviColumn), Me.dt760_358.G3_AltriRicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The flag is kept as a Short, like G1_CausaEsclStudi, not as a Boolean. This class
        ''' accepts any Short value here, not just two states.
        ''' </summary>
        Public Property G4_RicArt145_FlagDed() As Short
            Get
                ' The getter returns whatever Short GetFieldShort produces, unchanged, so any
                ' interpretation of the flag's values happens in the caller.
                Return Me.GetFieldShort(Me(Me.dt760_358.G4_RicArt145_FlagDedColumn), Me.dt760_358.G4_RicArt145_FlagDedColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Visual Basic converts a Boolean with CShort(True) = -1 and CShort(False) = 0, so
                ' a caller that stores a Boolean through this setter writes -1 for True, not 1.
                Me.SetField(Me(Me.dt760_358.G4_RicArt145_FlagDedColumn), value, Me.dt760_358.G4_RicArt145_FlagDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G4_RicArt145 and its flag G4_RicArt145_FlagDed are separate columns. Setting one never
        ''' changes the other, so keeping the two consistent is the caller's job.
        ''' </summary>
        Public Property G4_RicArt145() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G4_RicArt145Column), Me.dt760_358.G4_RicArt145Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G4_RicArt145Column), value, Me.dt760_358.G4_RicArt145Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G4_RicArt145(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G4_RicArt145Column), Me.dt760_358.G4_RicArt145Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The G5 amounts use the same Long pattern: one read-write property that reads with False,
        ''' paired with one read-only overload.
        ''' </summary>
        Public Property G5_AdegParStudi() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G5_AdegParStudiColumn), Me.dt760_358.G5_AdegParStudiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G5_AdegParStudiColumn), value, Me.dt760_358.G5_AdegParStudiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G5_AdegParStudi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G5_AdegParStudiColumn), Me.dt760_358.G5_AdegParStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property reads and writes only G5_RicNoAnnotatiColumn and is independent of
        ''' G5_AdegParStudi.
        ''' </summary>
        Public Property G5_RicNoAnnotati() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G5_RicNoAnnotatiColumn), Me.dt760_358.G5_RicNoAnnotatiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G5_RicNoAnnotatiColumn), value, Me.dt760_358.G5_RicNoAnnotatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G5_RicNoAnnotati(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G5_RicNoAnnotatiColumn), Me.dt760_358.G5_RicNoAnnotatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G6_PlusvAut_c1 and G6_PlusvAut_c2 are two distinct columns. Each of their six accessors
        ''' must name its own column.
        ''' </summary>
        Public Property G6_PlusvAut_c1() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G6_PlusvAut_c1Column), Me.dt760_358.G6_PlusvAut_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G6_PlusvAut_c1Column), value, Me.dt760_358.G6_PlusvAut_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G6_PlusvAut_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G6_PlusvAut_c1Column), Me.dt760_358.G6_PlusvAut_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The accessors here use G6_PlusvAut_c2Column throughout. Check the suffix when editing,
        ''' as with the G2 _c1 and _c2 pair.
        ''' </summary>
        Public Property G6_PlusvAut_c2() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G6_PlusvAut_c2Column), Me.dt760_358.G6_PlusvAut_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G6_PlusvAut_c2Column), value, Me.dt760_358.G6_PlusvAut_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G6_PlusvAut_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G6_PlusvAut_c2Column), Me.dt760_358.G6_PlusvAut_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G7_ContrAut is the last amount in this row that has the sign-option overload.
        ''' </summary>
        Public Property G7_ContrAut() As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G7_ContrAutColumn), Me.dt760_358.G7_ContrAutColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G7_ContrAutColumn), value, Me.dt760_358.G7_ContrAutColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G7_ContrAut(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(Me.dt760_358.G7_ContrAutColumn), Me.dt760_358.G7_ContrAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This amount has no bolNegative overload, so this class only ever reads it with False. A
        ''' sign-option read needs a read-only overload built like the one that follows each of the
        ''' other amounts.
        ''' </summary>
        Public Property G8_RimFinaliArt92() As Long
            Get
                ' G8_RimFinaliArt92Column is a different column from the G38_RimFinaliArt92 column
                ' the table also declares. The names share a suffix, so check the prefix when
                ' editing.
                Return Me.GetFieldLong(Me(Me.dt760_358.G8_RimFinaliArt92Column), Me.dt760_358.G8_RimFinaliArt92Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Like the other setters, this one passes the cell's prior value first, then the
                ' new Long, then the column name.
                Me.SetField(Me(Me.dt760_358.G8_RimFinaliArt92Column), value, Me.dt760_358.G8_RimFinaliArt92Column.ColumnName)
            End Set
        End Property

    End Class

End Class
