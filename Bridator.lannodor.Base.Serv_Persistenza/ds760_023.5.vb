' Gives typed, named access to the fields of one row of the 760_023 table in a DataSetBase-derived
' data set. Each property reads its cell through a type-specific helper inherited from DataRowBase
' (GetFieldlong, GetFieldShort or GetFieldDec) and writes it through SetField. The fields form
' three groups: Q13, Q14 (an instalment count, a total and per-instalment amounts for instalments
' II to V) and Q15. Most fields have both a parameterless property and a Boolean-flagged overload
' on the same column. The flag is passed unchanged to the getter helper, so any difference between
' the two reads is decided inside that helper.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_023
    Inherits DataSetBase

#Region " Row "

    Partial Public Class _760_023Row
        Inherits DataRowBase

#Region " Properties "
        ''' <summary>
        ''' Reads Q13c1 as a Long by passing three things to GetFieldlong: the cell value, the
        ''' column name and the caller's flag. Nothing here interprets bolNegative, so its effect on
        ''' the result depends entirely on GetFieldlong.
        ''' </summary>
        Public Property Q13c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) indexes the row by the DataColumn object and returns the raw cell as
                ' Object. GetFieldlong turns that into a Long, so any handling of an empty or
                ' non-numeric cell happens in the helper.
                Return Me.GetFieldlong(Me(Me.dt760_023.Q13c1Column), _
                                              Me.dt760_023.Q13c1Column.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property
        ''' <summary>
        ''' This is the read/write form of Q13c2. With no argument, as in x = row.Q13c2, Visual
        ''' Basic chooses this overload over the flagged one.
        ''' </summary>
        Public Property Q13c2() As Long
            Get
                ' Long is a value type, so this getter cannot return Nothing as a null. An empty
                ' cell reaches the caller as whatever number GetFieldlong produces for it.
                Return Me.GetFieldlong(Me(Me.dt760_023.Q13c2Column), _
                                              Me.dt760_023.Q13c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes the same three-part shape as the getter, with the new Value in
                ' place of the flag. The write itself, and any checks or change tracking, happen
                ' inside SetField rather than here.
                Me.SetField(Me(Me.dt760_023.Q13c2Column), Value, _
                                    Me.dt760_023.Q13c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged overload of the same column as Q13c2(), but bridator setter does nothing, so writes
        ''' must go through the parameterless form. This holds for every overload taking bolNegative
        ''' in this class.
        ''' </summary>
        Public Property Q13c2(ByVal bolNegative As Boolean) As Long
            Get
                ' This uses the same column and helper as the parameterless getter; only the extra
                ' bolNegative argument differs. So row.Q13c2 and row.Q13c2(False) can return
                ' different numbers only if GetFieldlong treats a passed False differently from
                ' the call without the flag.
                Return Me.GetFieldlong(Me(Me.dt760_023.Q13c2Column), _
                                              Me.dt760_023.Q13c2Column.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property
        ''' <summary>
        ''' Q14NumRate is a Short, so it holds -32768 to 32767. For example, assigning a Long of
        ''' 40000 fails: as a compile error under Option Strict On, or as an OverflowException
        ''' during conversion otherwise.
        ''' </summary>
        Public Property Q14NumRate() As Short
            Get
                ' GetFieldShort is the Short counterpart of GetFieldlong. It gets the cell value
                ' and column name, with no flag argument.
                Return Me.GetFieldShort(Me(Me.dt760_023.Q14NumRateColumn), _
                                              Me.dt760_023.Q14NumRateColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value has already been converted to Short before SetField runs, so out-of-range
                ' input fails at the assignment, before the row is touched.
                Me.SetField(Me(Me.dt760_023.Q14NumRateColumn), Value, _
                                    Me.dt760_023.Q14NumRateColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Q14 is the Long field of the Q14 group, stored in its own column. It is separate from
        ''' Q14NumRate and from the per-instalment decimal columns.
        ''' </summary>
        Public Property Q14() As Long
            Get
                ' Reads Q14Column only. Nothing in this getter sums or derives Q14 from the
                ' instalment properties below it.
                Return Me.GetFieldlong(Me(Me.dt760_023.Q14Column), _
                                              Me.dt760_023.Q14Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writing Q14 updates only Q14Column through SetField. This accessor does not
                ' touch the instalment columns or Q14NumRate.
                Me.SetField(Me(Me.dt760_023.Q14Column), Value, _
                                    Me.dt760_023.Q14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of Q14 goes through the same GetFieldlong call as the plain form, plus
        ''' bolNegative, which is passed through unchanged.
        ''' </summary>
        Public Property Q14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_023.Q14Column), _
                                              Me.dt760_023.Q14Column.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property
        ''' <summary>
        ''' From here Q14 repeats one pattern for the second to fifth instalment (II, III, IV, V):
        ''' Rata, RataInt and RataTot, each with a plain and a flagged form. Adding an instalment
        ''' means six properties against bridator own three columns.
        ''' </summary>
        Public Property Q14IIRata() As Decimal
            Get
                ' Instalment amounts use Decimal, which keeps base-10 fractions exact. For
                ' example, 0.10 + 0.20 gives exactly 0.30, where Double would not.
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IIRataColumn), _
                                              Me.dt760_023.Q14IIRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' Each instalment setter writes a single column. Setting Q14IIRata to 100.00
                ' leaves Q14IIRataInt and Q14IIRataTot unchanged; these properties keep no
                ' relation between them.
                Me.SetField(Me(Me.dt760_023.Q14IIRataColumn), Value, _
                                    Me.dt760_023.Q14IIRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The bolNegative value goes to GetFieldDec exactly as received, matching the Long
        ''' overloads. The Decimal and Long flagged reads therefore differ only in which helper
        ''' receives the flag.
        ''' </summary>
        Public Property Q14IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IIRataColumn), _
                                              Me.dt760_023.Q14IIRataColumn.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property
        ''' <summary>
        ''' RataInt is read and written independently of Rata. Its column name differs from Rata's
        ''' only by the Int suffix.
        ''' </summary>
        Public Property Q14IIRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IIRataIntColumn), _
                                              Me.dt760_023.Q14IIRataIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_023.Q14IIRataIntColumn), Value, _
                                    Me.dt760_023.Q14IIRataIntColumn.ColumnName)
            End Set
        End Property
        Public Property Q14IIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IIRataIntColumn), _
                                              Me.dt760_023.Q14IIRataIntColumn.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property
        ''' <summary>
        ''' RataTot is stored in its own column, not computed by this getter. Callers get what was
        ''' last written through SetField or loaded into the row.
        ''' </summary>
        Public Property Q14IIRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IIRataTotColumn), _
                                              Me.dt760_023.Q14IIRataTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_023.Q14IIRataTotColumn), Value, _
                                    Me.dt760_023.Q14IIRataTotColumn.ColumnName)
            End Set
        End Property
        Public Property Q14IIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IIRataTotColumn), _
                                              Me.dt760_023.Q14IIRataTotColumn.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property
        ''' <summary>
        ''' The instalment III block repeats the II block with every column reference switched to
        ''' the III column. When editing, check that all three mentions of the column in each
        ''' accessor name the same instalment, or a property will silently read or write another
        ''' instalment's cell.
        ''' </summary>
        Public Property Q14IIIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IIIRataColumn), _
                                              Me.dt760_023.Q14IIIRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_023.Q14IIIRataColumn), Value, _
                                    Me.dt760_023.Q14IIIRataColumn.ColumnName)
            End Set
        End Property
        Public Property Q14IIIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IIIRataColumn), _
                                              Me.dt760_023.Q14IIIRataColumn.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property
        ''' <summary>
        ''' Q14IIIRataInt pairs with Q14IIIRata as the second amount of instalment III. Like the
        ''' rest, its getter and setter go through the same DataRowBase helpers.
        ''' </summary>
        Public Property Q14IIIRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IIIRataIntColumn), _
                                              Me.dt760_023.Q14IIIRataIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_023.Q14IIIRataIntColumn), Value, _
                                    Me.dt760_023.Q14IIIRataIntColumn.ColumnName)
            End Set
        End Property
        Public Property Q14IIIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IIIRataIntColumn), _
                                              Me.dt760_023.Q14IIIRataIntColumn.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property
        ''' <summary>
        ''' The instalment III total follows the same rule as the others: a plain Decimal column,
        ''' with no arithmetic in the accessor.
        ''' </summary>
        Public Property Q14IIIRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IIIRataTotColumn), _
                                              Me.dt760_023.Q14IIIRataTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_023.Q14IIIRataTotColumn), Value, _
                                    Me.dt760_023.Q14IIIRataTotColumn.ColumnName)
            End Set
        End Property
        Public Property Q14IIIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IIIRataTotColumn), _
                                              Me.dt760_023.Q14IIIRataTotColumn.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property
        ''' <summary>
        ''' Instalment IV starts here. The Roman numeral in the property name must match the numeral
        ''' in the column name used inside it.
        ''' </summary>
        Public Property Q14IVRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IVRataColumn), _
                                              Me.dt760_023.Q14IVRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_023.Q14IVRataColumn), Value, _
                                    Me.dt760_023.Q14IVRataColumn.ColumnName)
            End Set
        End Property
        Public Property Q14IVRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IVRataColumn), _
                                              Me.dt760_023.Q14IVRataColumn.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property
        ''' <summary>
        ''' Reads and writes Q14IVRataIntColumn. Its flagged twin follows directly after it, in the
        ''' same order used for every Decimal field in this class.
        ''' </summary>
        Public Property Q14IVRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IVRataIntColumn), _
                                              Me.dt760_023.Q14IVRataIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_023.Q14IVRataIntColumn), Value, _
                                    Me.dt760_023.Q14IVRataIntColumn.ColumnName)
            End Set
        End Property
        Public Property Q14IVRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IVRataIntColumn), _
                                              Me.dt760_023.Q14IVRataIntColumn.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property
        ''' <summary>
        ''' The instalment IV total is stored as given. A caller that changes Q14IVRata or
        ''' Q14IVRataInt must update this column itself if it wants them consistent.
        ''' </summary>
        Public Property Q14IVRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IVRataTotColumn), _
                                              Me.dt760_023.Q14IVRataTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_023.Q14IVRataTotColumn), Value, _
                                    Me.dt760_023.Q14IVRataTotColumn.ColumnName)
            End Set
        End Property
        Public Property Q14IVRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14IVRataTotColumn), _
                                              Me.dt760_023.Q14IVRataTotColumn.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property
        ''' <summary>
        ''' Instalment V is the last instalment block. Its three columns follow the same Rata,
        ''' RataInt, RataTot order as instalments II to IV.
        ''' </summary>
        Public Property Q14VRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14VRataColumn), _
                                              Me.dt760_023.Q14VRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_023.Q14VRataColumn), Value, _
                                    Me.dt760_023.Q14VRataColumn.ColumnName)
            End Set
        End Property
        Public Property Q14VRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14VRataColumn), _
                                              Me.dt760_023.Q14VRataColumn.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property
        ''' <summary>
        ''' The column is read with GetFieldDec and written with SetField, exactly as for the other
        ''' instalments. Only the column reference changes.
        ''' </summary>
        Public Property Q14VRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14VRataIntColumn), _
                                              Me.dt760_023.Q14VRataIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_023.Q14VRataIntColumn), Value, _
                                    Me.dt760_023.Q14VRataIntColumn.ColumnName)
            End Set
        End Property
        Public Property Q14VRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14VRataIntColumn), _
                                              Me.dt760_023.Q14VRataIntColumn.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property
        ''' <summary>
        ''' This is the final Decimal total in the Q14 group. Like the others, it is independent of
        ''' Q14NumRate, so a count of 3 does not blank or block instalments IV and V.
        ''' </summary>
        Public Property Q14VRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14VRataTotColumn), _
                                              Me.dt760_023.Q14VRataTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_023.Q14VRataTotColumn), Value, _
                                    Me.dt760_023.Q14VRataTotColumn.ColumnName)
            End Set
        End Property
        Public Property Q14VRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_023.Q14VRataTotColumn), _
                                              Me.dt760_023.Q14VRataTotColumn.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Decimal)
            End Set
        End Property
        ''' <summary>
        ''' The Q15 group is four Long fields, c1 to c4. Each has the same plain and flagged pair as
        ''' Q13c2, built on GetFieldlong and SetField.
        ''' </summary>
        Public Property Q15c1() As Long
            Get
                ' Reads Q15c1Column as a Long, with no flag argument. Empty-cell behaviour is
                ' whatever GetFieldlong applies.
                Return Me.GetFieldlong(Me(Me.dt760_023.Q15c1Column), _
                                              Me.dt760_023.Q15c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writing Q15c1 goes through SetField with the Long value and the column name. No
                ' other Q15 column is affected.
                Me.SetField(Me(Me.dt760_023.Q15c1Column), Value, _
                                    Me.dt760_023.Q15c1Column.ColumnName)
            End Set
        End Property
        Public Property Q15c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_023.Q15c1Column), _
                                              Me.dt760_023.Q15c1Column.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property
        ''' <summary>
        ''' Q15c2 mirrors Q15c1 on its own column. The only difference between the two accessors is
        ''' which column they reference.
        ''' </summary>
        Public Property Q15c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_023.Q15c2Column), _
                                              Me.dt760_023.Q15c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_023.Q15c2Column), Value, _
                                    Me.dt760_023.Q15c2Column.ColumnName)
            End Set
        End Property
        Public Property Q15c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_023.Q15c2Column), _
                                              Me.dt760_023.Q15c2Column.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property
        ''' <summary>
        ''' Q15c3 follows the same pattern. Keep the column reference in the getter and the setter
        ''' identical when editing.
        ''' </summary>
        Public Property Q15c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_023.Q15c3Column), _
                                              Me.dt760_023.Q15c3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_023.Q15c3Column), Value, _
                                    Me.dt760_023.Q15c3Column.ColumnName)
            End Set
        End Property
        Public Property Q15c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_023.Q15c3Column), _
                                              Me.dt760_023.Q15c3Column.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property
        ''' <summary>
        ''' Q15c4 is the last field of the row class. It is a Long read through GetFieldlong and
        ''' written through SetField like the rest of the group.
        ''' </summary>
        Public Property Q15c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_023.Q15c4Column), _
                                              Me.dt760_023.Q15c4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_023.Q15c4Column), Value, _
                                    Me.dt760_023.Q15c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of Q15c4 passes bolNegative straight to GetFieldlong. Any sign or range
        ''' handling the flag selects happens there, not in this property.
        ''' </summary>
        Public Property Q15c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_023.Q15c4Column), _
                                              Me.dt760_023.Q15c4Column.ColumnName, _
                                                bolNegative)
            End Get
            Set(ByVal Value As Long)
            End Set
        End Property
#End Region

    End Class

#End Region

End Class
