Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_122
    Inherits DataSetBase

    Partial Public Class _760_122Row
        Inherits DataRowBase

        ''' <summary>
        ''' Writes to this total go only through this form, because the flagged overload below has
        ''' no setter.
        ''' </summary>
        Public Property Tot_S1_Cod41() As Long
            Get
                ' Me(column) indexes the row by the DataColumn object. The column name is also
                ' passed to the base helper, so the object and the name must refer to the same
                ' column.
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod41Column), dt760_122.Tot_S1_Cod41Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Both directions pass the same column object and name as the getter, so a value
                ' written here is read back from the same field.
                SetField(Me(dt760_122.Tot_S1_Cod41Column), value, dt760_122.Tot_S1_Cod41Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is chosen by bridator parameter. It lets the caller pass the negative-value
        ''' flag to GetFieldlong. The parameterless form always passes False, so Tot_S1_Cod41 and
        ''' Tot_S1_Cod41(False) read the same column the same way.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod41(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is the only argument that differs from the parameterless getter, so the
                ' column object and name here must stay identical to those in Tot_S1_Cod41 above.
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod41Column), dt760_122.Tot_S1_Cod41Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 42 has the same pair of forms as code 41. Visual Basic picks between them by
        ''' argument list, so Tot_S1_Cod42 written with no arguments always binds to this read-write
        ''' form.
        ''' </summary>
        Public Property Tot_S1_Cod42() As Long
            Get
                ' The row indexer runs before GetFieldlong is entered, because arguments are
                ' evaluated first, so a column that does not belong to this row's table fails at
                ' the indexer rather than inside the helper.
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod42Column), dt760_122.Tot_S1_Cod42Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value goes to SetField as received; this setter adds no range check of its
                ' own, so any limit on the stored total rests with SetField.
                SetField(Me(dt760_122.Tot_S1_Cod42Column), value, dt760_122.Tot_S1_Cod42Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With no Set block, an assignment such as Tot_S1_Cod42(True) = 5 does not compile, which
        ''' keeps every write for this column in the parameterless property.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod42(ByVal bolNegative As Boolean) As Long
            Get
                ' ColumnName is read on each call and not cached here, so if the column is renamed
                ' while the table is in use, the name passed still matches the column object.
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod42Column), dt760_122.Tot_S1_Cod42Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each code's block names its column six times: two references in the getter, two in the
        ''' setter and two in the overload. Copying a block to add a code means changing all six.
        ''' </summary>
        Public Property Tot_S1_Cod43() As Long
            Get
                ' If the indexer column and the ColumnName column here ever disagree, the helper
                ' receives one column's value together with another column's name.
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod43Column), dt760_122.Tot_S1_Cod43Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Setting Tot_S1_Cod43 and then reading Tot_S1_Cod43(False) goes through the same
                ' column object in both calls.
                SetField(Me(dt760_122.Tot_S1_Cod43Column), value, dt760_122.Tot_S1_Cod43Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload forwards the caller's Boolean as it stands. For example, Tot_S1_Cod43(x)
        ''' with x False makes the same GetFieldlong call as the parameterless form, and with x True
        ''' it differs only in the third argument.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod43(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod43Column), dt760_122.Tot_S1_Cod43Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 44 follows the same scheme; both of its forms live in this partial class, so no
        ''' other partial file of _760_122Row may declare a member with either signature.
        ''' </summary>
        Public Property Tot_S1_Cod44() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod44Column), dt760_122.Tot_S1_Cod44Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current field value is read through the indexer before SetField runs, so
                ' SetField receives the field's present content alongside the new value.
                SetField(Me(dt760_122.Tot_S1_Cod44Column), value, dt760_122.Tot_S1_Cod44Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As for every code here, the flag is not stored anywhere; each read decides it afresh
        ''' from the caller's argument.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod44(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod44Column), dt760_122.Tot_S1_Cod44Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 45 is the last code before the gap noted on Tot_S1_Cod48.
        ''' </summary>
        Public Property Tot_S1_Cod45() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod45Column), dt760_122.Tot_S1_Cod45Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_Cod45Column), value, dt760_122.Tot_S1_Cod45Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Removing this overload would make existing calls that pass a flag, such as
        ''' Tot_S1_Cod45(True), fail to compile.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod45(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod45Column), dt760_122.Tot_S1_Cod45Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Codes 46 and 47 have no accessors, and neither do 52, 56 and 61 further down. Each
        ''' property depends on a matching TotXxxColumn member of _760_122DataTable, so adding a
        ''' code means adding that column as well as both property forms.
        ''' </summary>
        Public Property Tot_S1_Cod48() As Long
            Get
                ' The pattern resumes after the gap with no change in arguments, so code 48 is
                ' read exactly as codes 41 to 45 are.
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod48Column), dt760_122.Tot_S1_Cod48Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_Cod48Column), value, dt760_122.Tot_S1_Cod48Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the flag separates this read from the one in Tot_S1_Cod48 without arguments.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod48(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod48Column), dt760_122.Tot_S1_Cod48Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 49 repeats the pattern.
        ''' </summary>
        Public Property Tot_S1_Cod49() As Long
            Get
                ' The value is returned as Long, the type GetFieldlong returns for every code in
                ' this file.
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod49Column), dt760_122.Tot_S1_Cod49Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_Cod49Column), value, dt760_122.Tot_S1_Cod49Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod49(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod49Column), dt760_122.Tot_S1_Cod49Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 50 has the same two forms; the Long setter value goes straight to SetField.
        ''' </summary>
        Public Property Tot_S1_Cod50() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod50Column), dt760_122.Tot_S1_Cod50Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_Cod50Column), value, dt760_122.Tot_S1_Cod50Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod50(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod50Column), dt760_122.Tot_S1_Cod50Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 51 is the last code before the next gap in numbering.
        ''' </summary>
        Public Property Tot_S1_Cod51() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod51Column), dt760_122.Tot_S1_Cod51Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_Cod51Column), value, dt760_122.Tot_S1_Cod51Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod51(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod51Column), dt760_122.Tot_S1_Cod51Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 53 follows the gap after 51. Its column member must exist on the table for this
        ''' block to compile.
        ''' </summary>
        Public Property Tot_S1_Cod53() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod53Column), dt760_122.Tot_S1_Cod53Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_Cod53Column), value, dt760_122.Tot_S1_Cod53Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod53(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod53Column), dt760_122.Tot_S1_Cod53Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 54 has the same shape as the blocks above. Overload rules apply per name, so its
        ''' two forms do not interfere with those of any other code.
        ''' </summary>
        Public Property Tot_S1_Cod54() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod54Column), dt760_122.Tot_S1_Cod54Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_Cod54Column), value, dt760_122.Tot_S1_Cod54Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod54(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod54Column), dt760_122.Tot_S1_Cod54Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 55 precedes the gap at 56.
        ''' </summary>
        Public Property Tot_S1_Cod55() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod55Column), dt760_122.Tot_S1_Cod55Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_Cod55Column), value, dt760_122.Tot_S1_Cod55Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod55(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod55Column), dt760_122.Tot_S1_Cod55Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 57 resumes after the gap with unchanged arguments.
        ''' </summary>
        Public Property Tot_S1_Cod57() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod57Column), dt760_122.Tot_S1_Cod57Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_Cod57Column), value, dt760_122.Tot_S1_Cod57Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod57(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod57Column), dt760_122.Tot_S1_Cod57Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 58 keeps the same layout.
        ''' </summary>
        Public Property Tot_S1_Cod58() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod58Column), dt760_122.Tot_S1_Cod58Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_Cod58Column), value, dt760_122.Tot_S1_Cod58Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod58(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod58Column), dt760_122.Tot_S1_Cod58Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 59 uses the same getter, setter and overload.
        ''' </summary>
        Public Property Tot_S1_Cod59() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod59Column), dt760_122.Tot_S1_Cod59Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_Cod59Column), value, dt760_122.Tot_S1_Cod59Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod59(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod59Column), dt760_122.Tot_S1_Cod59Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 60 is the last code before the gap at 61.
        ''' </summary>
        Public Property Tot_S1_Cod60() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod60Column), dt760_122.Tot_S1_Cod60Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_Cod60Column), value, dt760_122.Tot_S1_Cod60Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod60(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod60Column), dt760_122.Tot_S1_Cod60Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 62 follows the gap; its getter and overload again differ only in the flag.
        ''' </summary>
        Public Property Tot_S1_Cod62() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod62Column), dt760_122.Tot_S1_Cod62Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_122.Tot_S1_Cod62Column), value, dt760_122.Tot_S1_Cod62Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod62(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod62Column), dt760_122.Tot_S1_Cod62Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 63 is the highest code in this file.
        ''' </summary>
        Public Property Tot_S1_Cod63() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod63Column), dt760_122.Tot_S1_Cod63Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Like every setter here, this one leaves the false flag out, because SetField
                ' receives only the current field, the value and the name.
                SetField(Me(dt760_122.Tot_S1_Cod63Column), value, dt760_122.Tot_S1_Cod63Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod63(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads with a flag for the last code pass the same three arguments as the other
                ' overloads, so a caller can loop over codes without special-casing this one.
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod63Column), dt760_122.Tot_S1_Cod63Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
