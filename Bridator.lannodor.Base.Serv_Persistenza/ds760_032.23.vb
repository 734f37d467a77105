Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each column is exposed twice: this read/write form and a read-only overload that takes
        ''' bolNegative. The plain getter passes False, so it always returns the same value as the
        ''' overload called with False.
        ''' </summary>
        Public Property TR3VRataTot_Com_22() As Decimal
            Get
                ' Me(column) passes the raw stored Object, which is DBNull.Value when the cell is
                ' null. GetFieldDec decides how that becomes a Decimal. On a deleted row the
                ' DataRow indexer throws instead of returning a value.
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_Com_22Column), dt760_032.TR3VRataTot_Com_22Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' SetField receives the current cell value, the new value and the column name, so
                ' any comparison or change handling for the cell happens there, not in this
                ' setter.
                SetField(Me(dt760_032.TR3VRataTot_Com_22Column), Value, dt760_032.TR3VRataTot_Com_22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is read-only, so writes always go through the plain property. To store an
        ''' amount with bridator sign reversed, the caller negates it before setting.
        ''' </summary>
        Public ReadOnly Property TR3VRataTot_Com_22(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is passed straight through. With True the value comes back with bridator
                ' sign reversed; with False it comes back as stored.
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_Com_22Column), dt760_032.TR3VRataTot_Com_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every accessor reaches its cell through the column object, not the name string. The name
        ''' handed to the helpers is read from that same column at call time. If a column reference
        ''' is changed, it has to change in all three calls of the pair, or reads and writes will
        ''' hit different cells.
        ''' </summary>
        Public Property TR3IIIRataTot_InF_22() As Decimal
            Get
                ' Nothing is cached in the row object, and each call goes back to the cell. A
                ' value read before a later assignment to the same column is therefore stale, and
                ' code that sums several of these must read them after all writes are done.
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_InF_22Column), dt760_032.TR3IIIRataTot_InF_22Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' The current cell value is read through the indexer before SetField runs. On a
                ' deleted row the assignment therefore throws at that read, and SetField is never
                ' reached.
                SetField(Me(dt760_032.TR3IIIRataTot_InF_22Column), Value, dt760_032.TR3IIIRataTot_InF_22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks this overload whenever an argument is supplied, as in
        ''' TR3IIIRataTot_InF_22(True). Without one, the read/write form is used. A caller that
        ''' forgets the argument always gets the False behaviour.
        ''' </summary>
        Public ReadOnly Property TR3IIIRataTot_InF_22(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Trace for a cell holding 40. The plain getter calls GetFieldDec(40, name,
                ' False), and this form with False makes exactly the same call. Only True changes
                ' the third argument, and the cell and name stay identical.
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_InF_22Column), dt760_032.TR3IIIRataTot_InF_22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3IVRataTot_InF_22() As Decimal
            Get
                ' The indexer returns the row's default version of the cell. While an edit opened
                ' with BeginEdit is still pending, that is the proposed value, so this getter can
                ' report a number that has not been accepted yet.
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_InF_22Column), dt760_032.TR3IVRataTot_InF_22Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' Value is typed Decimal, so nothing passed here can be Nothing or DBNull. A null
                ' in this cell can only come from SetField itself or from writing the cell through
                ' the row directly.
                SetField(Me(dt760_032.TR3IVRataTot_InF_22Column), Value, dt760_032.TR3IVRataTot_InF_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IVRataTot_InF_22(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Calling both forms of the same column reads the cell twice. They agree only if
                ' no write happens in between.
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_InF_22Column), dt760_032.TR3IVRataTot_InF_22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3VRataTot_InF_22() As Decimal
            Get
                ' No explicit conversion appears in this class. Whatever the stored Object needs
                ' in order to become a Decimal, including the DBNull case, is left entirely to
                ' GetFieldDec.
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_InF_22Column), dt760_032.TR3VRataTot_InF_22Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' Trace for an assignment of 12.5 while the cell is null. The call becomes
                ' SetField(DBNull.Value, 12.5D, name), so SetField sees both the old and the new
                ' state of the cell.
                SetField(Me(dt760_032.TR3VRataTot_InF_22Column), Value, dt760_032.TR3VRataTot_InF_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VRataTot_InF_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_InF_22Column), dt760_032.TR3VRataTot_InF_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The SoF group repeats the III, IV and V layout of the InF group. The accessors differ
        ''' only in the column they reference, so a new column is added by copying a pair and
        ''' replacing that reference in each of its three calls.
        ''' </summary>
        Public Property TR3IIIRataTot_SoF_22() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_SoF_22Column), dt760_032.TR3IIIRataTot_SoF_22Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' The cell comes from the column object of this row's table. Writing through this
                ' property on a row of a different table does not apply.
                SetField(Me(dt760_032.TR3IIIRataTot_SoF_22Column), Value, dt760_032.TR3IIIRataTot_SoF_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIIRataTot_SoF_22(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This getter passes bolNegative unchanged. The overload adds no logic of its own
                ' beyond choosing the third argument.
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_SoF_22Column), dt760_032.TR3IIIRataTot_SoF_22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3IVRataTot_SoF_22() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_SoF_22Column), dt760_032.TR3IVRataTot_SoF_22Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' As with every setter here, the row is not written directly. Any validation,
                ' rounding or refusal of the new amount happens inside SetField.
                SetField(Me(dt760_032.TR3IVRataTot_SoF_22Column), Value, dt760_032.TR3IVRataTot_SoF_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IVRataTot_SoF_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_SoF_22Column), dt760_032.TR3IVRataTot_SoF_22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3VRataTot_SoF_22() As Decimal
            Get
                ' The result comes back as a Decimal. A caller comparing it with amounts from
                ' other columns works in exact decimal arithmetic, with no floating-point rounding
                ' from this class.
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_SoF_22Column), dt760_032.TR3VRataTot_SoF_22Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TR3VRataTot_SoF_22Column), Value, dt760_032.TR3VRataTot_SoF_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VRataTot_SoF_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_SoF_22Column), dt760_032.TR3VRataTot_SoF_22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Add group follows the same layout as the Com, InF and SoF groups. The four groups
        ''' share only the row, and each column is independent at this level.
        ''' </summary>
        Public Property TR3IIIRataTot_Add_22() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Add_22Column), dt760_032.TR3IIIRataTot_Add_22Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TR3IIIRataTot_Add_22Column), Value, dt760_032.TR3IIIRataTot_Add_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IIIRataTot_Add_22(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The overload is the only path that passes a value other than False to
                ' GetFieldDec. Searching for this overload's uses finds every place where the
                ' column is read with the flag set.
                Return GetFieldDec(Me(dt760_032.TR3IIIRataTot_Add_22Column), dt760_032.TR3IIIRataTot_Add_22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3IVRataTot_Add_22() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_Add_22Column), dt760_032.TR3IVRataTot_Add_22Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TR3IVRataTot_Add_22Column), Value, dt760_032.TR3IVRataTot_Add_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3IVRataTot_Add_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3IVRataTot_Add_22Column), dt760_032.TR3IVRataTot_Add_22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR3VRataTot_Add_22() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_Add_22Column), dt760_032.TR3VRataTot_Add_22Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' Assignments from code that still holds a reference to a removed row also fail at
                ' the indexer read. Callers should check RowState before setting in loops that may
                ' delete rows.
                SetField(Me(dt760_032.TR3VRataTot_Add_22Column), Value, dt760_032.TR3VRataTot_Add_22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR3VRataTot_Add_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TR3VRataTot_Add_22Column), dt760_032.TR3VRataTot_Add_22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotIIRata_22_2() As Decimal
            Get
                ' TotIIRata_22_2 is stored in its own column. No getter here computes it from the
                ' other columns, so it changes only when something assigns it.
                Return GetFieldDec(Me(dt760_032.TotIIRata_22_2Column), dt760_032.TotIIRata_22_2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' Because this setter does not touch the columns it might relate to, keeping it
                ' consistent with them is the caller's job. Nothing in this class recalculates it.
                SetField(Me(dt760_032.TotIIRata_22_2Column), Value, dt760_032.TotIIRata_22_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotIIRata_22_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TotIIRata_22_2Column), dt760_032.TotIIRata_22_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos23_Q09_2() As Decimal
            Get
                ' The ImpSos23 columns keep the paired read/write plus flag-overload pattern for
                ' Q09_2 through Q09_5 and for Q14_2 and Q14_3. Only Q14_4 departs from it.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q09_2Column), dt760_032.ImpSos23_Q09_2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q09_2Column), Value, dt760_032.ImpSos23_Q09_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q09_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q09_2Column), dt760_032.ImpSos23_Q09_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos23_Q09_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q09_3Column), dt760_032.ImpSos23_Q09_3Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' The name passed to SetField is the column's current ColumnName. If the column is
                ' renamed at run time, the new name is what SetField receives.
                SetField(Me(dt760_032.ImpSos23_Q09_3Column), Value, dt760_032.ImpSos23_Q09_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q09_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q09_3Column), dt760_032.ImpSos23_Q09_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos23_Q09_4() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q09_4Column), dt760_032.ImpSos23_Q09_4Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q09_4Column), Value, dt760_032.ImpSos23_Q09_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q09_4(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Reading with True and with False gives two answers from one stored cell. Only
                ' one value is ever stored, whichever form is used to read it.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q09_4Column), dt760_032.ImpSos23_Q09_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos23_Q09_5() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q09_5Column), dt760_032.ImpSos23_Q09_5Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSos23_Q09_5Column), Value, dt760_032.ImpSos23_Q09_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q09_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q09_5Column), dt760_032.ImpSos23_Q09_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos23_Q14_2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q14_2Column), dt760_032.ImpSos23_Q14_2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' Assigning the same amount twice still performs two indexer reads and two
                ' SetField calls. This setter does not skip the call when the value is unchanged.
                SetField(Me(dt760_032.ImpSos23_Q14_2Column), Value, dt760_032.ImpSos23_Q14_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q14_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q14_2Column), dt760_032.ImpSos23_Q14_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSos23_Q14_3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q14_3Column), dt760_032.ImpSos23_Q14_3Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' Q14_3 is the last column that has a flag overload. Code that loops over these
                ' columns by name cannot assume every column has both forms.
                SetField(Me(dt760_032.ImpSos23_Q14_3Column), Value, dt760_032.ImpSos23_Q14_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSos23_Q14_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q14_3Column), dt760_032.ImpSos23_Q14_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column has only the read/write form and no bolNegative overload, so a caller that
        ''' needs the reversed sign has to negate the result itself.
        ''' </summary>
        Public Property ImpSos23_Q14_4() As Decimal
            Get
                ' Calling ImpSos23_Q14_4 with a Boolean argument does not compile, because no
                ' overload takes one. Adding such an overload later would need the same
                ' GetFieldDec call with bolNegative passed through.
                Return GetFieldDec(Me(dt760_032.ImpSos23_Q14_4Column), dt760_032.ImpSos23_Q14_4Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' Writes follow the same path as the other columns. The cell is read first, then
                ' SetField gets the old value, the new Decimal and the column name.
                SetField(Me(dt760_032.ImpSos23_Q14_4Column), Value, dt760_032.ImpSos23_Q14_4Column.ColumnName)
            End Set
        End Property

    End Class

End Class
