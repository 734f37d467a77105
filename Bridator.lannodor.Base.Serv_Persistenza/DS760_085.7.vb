Partial Public Class ds760_085
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_085Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase



        ''' <summary>
        ''' Amount columns are read and written as Long. Each one has a parameterless read/write
        ''' property plus a read-only overload that takes bolNegative, and both are bound to the
        ''' same column. A value set here is therefore what the overload reads back, with only
        ''' the sign handling differing.
        ''' </summary>
        Public Property V66EccArt43() As Long
            Get
                ' No flag is passed, so this read comes back without the negative handling
                ' that the bolNegative overload can apply.
                Return GetFieldlong(Me(Me.dt760_085.V66EccArt43Column), Me.dt760_085.V66EccArt43Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The cell's current value, the new Long and the column name all come from the
                ' same V66EccArt43Column lookup, so SetField gets a matching pair. No range or
                ' sign check happens here, so a negative amount such as -120 is passed on as
                ' given.
                SetField(Me(Me.dt760_085.V66EccArt43Column), Value, Me.dt760_085.V66EccArt43Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The two V66EccArt43 members are told apart only by their parameter list. Calling it
        ''' with no argument reads or writes, while calling it with a Boolean only reads.
        ''' </summary>
        <CLSCompliant(False)> _
        Public ReadOnly Property V66EccArt43(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged, so V66EccArt43(True) and V66EccArt43(False)
                ' read the same cell. They differ only in what GetFieldlong does with that flag,
                ' and nothing is cached on this row between reads.
                Return GetFieldlong(Me(Me.dt760_085.V66EccArt43Column), Me.dt760_085.V66EccArt43Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' V66EccCFC repeats the V66EccArt43 pattern. The parameterless form reads and writes, and
        ''' its Boolean overload below only reads the same V66EccCFCColumn.
        ''' </summary>
        Public Property V66EccCFC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V66EccCFCColumn), Me.dt760_085.V66EccCFCColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_085.V66EccCFCColumn), Value, Me.dt760_085.V66EccCFCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The attribute marks only the parameterized overload as outside the CLS. A caller whose
        ''' language cannot use parameterized properties still has the parameterless read/write form
        ''' for the same column.
        ''' </summary>
        <CLSCompliant(False)> _
        Public ReadOnly Property V66EccCFC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V66EccCFCColumn), Me.dt760_085.V66EccCFCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter both index and name V66LibyanTaxColumn. If one of them were
        ''' pointed at a different column, a value written here would no longer be the one read
        ''' back.
        ''' </summary>
        Public Property V66LibyanTax() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V66LibyanTaxColumn), Me.dt760_085.V66LibyanTaxColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_085.V66LibyanTaxColumn), Value, Me.dt760_085.V66LibyanTaxColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so an assignment such as V66LibyanTax(True) = 5 does not
        ''' compile. Writes go through the parameterless property.
        ''' </summary>
        <CLSCompliant(False)> _
        Public ReadOnly Property V66LibyanTax(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V66LibyanTaxColumn), Me.dt760_085.V66LibyanTaxColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property type is Long, so this column cannot hold a fractional part such as the .5
        ''' of 12.5. Any scaling of amounts happens outside this accessor.
        ''' </summary>
        Public Property V66TassaEtica() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V66TassaEticaColumn), Me.dt760_085.V66TassaEticaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_085.V66TassaEticaColumn), Value, Me.dt760_085.V66TassaEticaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other overloads, this passes bolNegative straight through to GetFieldlong for
        ''' V66TassaEticaColumn and returns its result.
        ''' </summary>
        <CLSCompliant(False)> _
        Public ReadOnly Property V66TassaEtica(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V66TassaEticaColumn), Me.dt760_085.V66TassaEticaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' V66MaggSoc is the last of the five row-66 amounts. Each of them is a Long with a
        ''' read/write property and a read-only Boolean overload over one column.
        ''' </summary>
        Public Property V66MaggSoc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V66MaggSocColumn), Me.dt760_085.V66MaggSocColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_085.V66MaggSocColumn), Value, Me.dt760_085.V66MaggSocColumn.ColumnName)
            End Set
        End Property

        <CLSCompliant(False)> _
        Public ReadOnly Property V66MaggSoc(ByVal bolNegative As Boolean) As Long
            Get
                ' Adding a sixth row-66 amount means writing both members of the pair, each bound
                ' to one new column.
                Return GetFieldlong(Me(Me.dt760_085.V66MaggSocColumn), Me.dt760_085.V66MaggSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Rows 67 and 68 alternate: columns 1, 3 and 5 are text and columns 2, 4 and 6 are
        ''' amounts. Only the amount columns have a bolNegative overload, so changing a column's
        ''' type means adding or removing that overload as well.
        ''' </summary>
        Public Property V67c1() As String
            Get
                ' The text getter calls GetFieldString rather than GetFieldlong, so this column
                ' comes back as a String and has no sign-aware overload.
                Return GetFieldString(Me(Me.dt760_085.V67c1Column), Me.dt760_085.V67c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Value is a String here, unlike the neighbouring amount setters, so text for
                ' this column is passed to SetField unchanged by this accessor.
                SetField(Me(Me.dt760_085.V67c1Column), Value, Me.dt760_085.V67c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' V67c2 is the first amount column of row 67. Nothing here converts the text held in V67c1
        ''' into this amount, so the two columns are read and written independently.
        ''' </summary>
        Public Property V67c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V67c2Column), Me.dt760_085.V67c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_085.V67c2Column), Value, Me.dt760_085.V67c2Column.ColumnName)
            End Set
        End Property

        <CLSCompliant(False)> _
        Public ReadOnly Property V67c2(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the V67c2 cell with the caller's flag. Writing V67c2 = 300 and then
                ' reading V67c2(True) looks at that same stored 300.
                Return GetFieldlong(Me(Me.dt760_085.V67c2Column), Me.dt760_085.V67c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' V67c3 is text like V67c1, and its setter hands Value to SetField as it comes.
        ''' </summary>
        Public Property V67c3() As String
            Get
                Return GetFieldString(Me(Me.dt760_085.V67c3Column), Me.dt760_085.V67c3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_085.V67c3Column), Value, Me.dt760_085.V67c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' V67c4 is the second amount of row 67 and follows the same Long pair pattern as V67c2.
        ''' </summary>
        Public Property V67c4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V67c4Column), Me.dt760_085.V67c4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_085.V67c4Column), Value, Me.dt760_085.V67c4Column.ColumnName)
            End Set
        End Property

        <CLSCompliant(False)> _
        Public ReadOnly Property V67c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V67c4Column), Me.dt760_085.V67c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' V67c5 is the last text column of row 67, read with GetFieldString like c1 and c3.
        ''' </summary>
        Public Property V67c5() As String
            Get
                Return GetFieldString(Me(Me.dt760_085.V67c5Column), Me.dt760_085.V67c5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_085.V67c5Column), Value, Me.dt760_085.V67c5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' V67c6 closes row 67. With V67c2 and V67c4 it gives three amount columns per row, each
        ''' with its own overload.
        ''' </summary>
        Public Property V67c6() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V67c6Column), Me.dt760_085.V67c6Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_085.V67c6Column), Value, Me.dt760_085.V67c6Column.ColumnName)
            End Set
        End Property

        <CLSCompliant(False)> _
        Public ReadOnly Property V67c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V67c6Column), Me.dt760_085.V67c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Row 68 repeats row 67 column for column. A layout change made to one row needs the same
        ''' change here so that the two rows stay alike.
        ''' </summary>
        Public Property V68c1() As String
            Get
                Return GetFieldString(Me(Me.dt760_085.V68c1Column), Me.dt760_085.V68c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_085.V68c1Column), Value, Me.dt760_085.V68c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' V68c2 mirrors V67c2 but is bound to V68c2Column. A copy-paste edit that left a V67
        ''' column name here would make both properties share one cell.
        ''' </summary>
        Public Property V68c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V68c2Column), Me.dt760_085.V68c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_085.V68c2Column), Value, Me.dt760_085.V68c2Column.ColumnName)
            End Set
        End Property

        <CLSCompliant(False)> _
        Public ReadOnly Property V68c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V68c2Column), Me.dt760_085.V68c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V68c3() As String
            Get
                Return GetFieldString(Me(Me.dt760_085.V68c3Column), Me.dt760_085.V68c3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_085.V68c3Column), Value, Me.dt760_085.V68c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' V68c4 is the middle amount of row 68 and uses the same Long read and write calls.
        ''' </summary>
        Public Property V68c4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V68c4Column), Me.dt760_085.V68c4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_085.V68c4Column), Value, Me.dt760_085.V68c4Column.ColumnName)
            End Set
        End Property

        <CLSCompliant(False)> _
        Public ReadOnly Property V68c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V68c4Column), Me.dt760_085.V68c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V68c5() As String
            Get
                Return GetFieldString(Me(Me.dt760_085.V68c5Column), Me.dt760_085.V68c5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_085.V68c5Column), Value, Me.dt760_085.V68c5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' V68c6 is the last amount of row 68, and its overload below is the last sign-aware member
        ''' in this class.
        ''' </summary>
        Public Property V68c6() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V68c6Column), Me.dt760_085.V68c6Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_085.V68c6Column), Value, Me.dt760_085.V68c6Column.ColumnName)
            End Set
        End Property

        <CLSCompliant(False)> _
        Public ReadOnly Property V68c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_085.V68c6Column), Me.dt760_085.V68c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every V70 and V72 field is text, and none of them has a sign-aware form.
        ''' </summary>
        Public Property V70_CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt760_085.V70_CodFisColumn), Me.dt760_085.V70_CodFisColumn.ColumnName)

            End Get
            Set(ByVal Value As String)
                ' The text is written unchanged. This setter does no trimming or case change, so
                ' "abc" and "ABC" reach SetField as different values.
                SetField(Me(Me.dt760_085.V70_CodFisColumn), Value, Me.dt760_085.V70_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property V70_Denom() As String
            Get
                Return GetFieldString(Me(Me.dt760_085.V70_DenomColumn), Me.dt760_085.V70_DenomColumn.ColumnName)

            End Get
            Set(ByVal Value As String)
                ' V70_Denom follows the V70_CodFis pattern, with the string passed to SetField
                ' exactly as given.
                SetField(Me(Me.dt760_085.V70_DenomColumn), Value, Me.dt760_085.V70_DenomColumn.ColumnName)
            End Set
        End Property

        Public Property V72_Codif() As String
            Get
                Return GetFieldString(Me(Me.dt760_085.V72_CodifColumn), Me.dt760_085.V72_CodifColumn.ColumnName)

            End Get
            Set(ByVal Value As String)
                ' V72_Codif, like all the V72 fields, reads through GetFieldString and writes
                ' through SetField with its own column's name.
                SetField(Me(Me.dt760_085.V72_CodifColumn), Value, Me.dt760_085.V72_CodifColumn.ColumnName)
            End Set
        End Property

        Public Property V72_Descr() As String
            Get
                Return GetFieldString(Me(Me.dt760_085.V72_DescrColumn), Me.dt760_085.V72_DescrColumn.ColumnName)

            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_085.V72_DescrColumn), Value, Me.dt760_085.V72_DescrColumn.ColumnName)
            End Set
        End Property

        Public Property V72_Mod() As String
            Get
                ' V72_Mod is plain text. This accessor places no list of allowed values on it,
                ' unlike the validated setters elsewhere on these row classes.
                Return GetFieldString(Me(Me.dt760_085.V72_ModColumn), Me.dt760_085.V72_ModColumn.ColumnName)

            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_085.V72_ModColumn), Value, Me.dt760_085.V72_ModColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' V72_Anno and V72_Data are held as String. This accessor applies no format check, so
        ''' callers parse and validate them.
        ''' </summary>
        Public Property V72_Anno() As String
            Get
                Return GetFieldString(Me(Me.dt760_085.V72_AnnoColumn), Me.dt760_085.V72_AnnoColumn.ColumnName)

            End Get
            Set(ByVal Value As String)
                ' A value such as "abcd" passes this setter just as a four-digit year would,
                ' because the column is plain text here.
                SetField(Me(Me.dt760_085.V72_AnnoColumn), Value, Me.dt760_085.V72_AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property V72_Data() As String
            Get
                Return GetFieldString(Me(Me.dt760_085.V72_DataColumn), Me.dt760_085.V72_DataColumn.ColumnName)

            End Get
            Set(ByVal Value As String)
                ' V72_Data is stored as given. The getter returns that same text without turning
                ' it into a date.
                SetField(Me(Me.dt760_085.V72_DataColumn), Value, Me.dt760_085.V72_DataColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
