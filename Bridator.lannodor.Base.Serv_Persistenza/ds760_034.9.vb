Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_034
    Inherits DataSetBase

    Partial Public Class _760_034Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount comes in two forms. This read-write property's getter always passes False as
        ''' the sign flag. The read-only overload below passes the caller's flag instead. Values can
        ''' only be written through this parameterless form.
        ''' </summary>
        Public Property I_TassPlusvIntFin() As Decimal
            Get
                ' The column object and bridator name must refer to the same column. If the pattern is
                ' copied and only one of them is changed, this reads one column while passing the
                ' other's name.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TassPlusvIntFinColumn), Me.dt760_034.I_TassPlusvIntFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' No sign flag is passed on write, so the stored amount does not depend on which
                ' flag a later reader uses.
                Me.SetField(Me(Me.dt760_034.I_TassPlusvIntFinColumn), Value, Me.dt760_034.I_TassPlusvIntFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers write I_TassPlusvIntFin(True) to read the same column with the flag set. Passing
        ''' False gives the same call as the parameterless getter.
        ''' </summary>
        Public ReadOnly Property I_TassPlusvIntFin(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag goes straight to GetFieldDec, and bridator effect on the returned amount is
                ' decided there, not in this class.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TassPlusvIntFinColumn), Me.dt760_034.I_TassPlusvIntFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property and all those after it follow the same pattern. When adding or renaming
        ''' one, keep the getter, the setter and the flagged overload on the same column, and keep
        ''' the column object and bridator name matched in every call.
        ''' </summary>
        Public Property I_TassPlusvSocConc() As Decimal
            Get
                ' Me(column) is evaluated first and hands GetFieldDec the raw stored object, which
                ' the DataRow indexer returns as DBNull.Value for a null field; turning that into
                ' a Decimal is left to GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TassPlusvSocConcColumn), Me.dt760_034.I_TassPlusvSocConcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The indexer is read before SetField runs, so SetField receives the field's
                ' current value, then the new Decimal, then the column name, in that order.
                Me.SetField(Me(Me.dt760_034.I_TassPlusvSocConcColumn), Value, Me.dt760_034.I_TassPlusvSocConcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so an assignment such as I_TassPlusvSocConc(True) = 5 does
        ''' not compile; writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property I_TassPlusvSocConc(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the same as the getter above except that bolNegative takes the place of
                ' the literal False.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TassPlusvSocConcColumn), Me.dt760_034.I_TassPlusvSocConcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The two forms are told apart by argument count, so a bare I_TassPlusvAdd binds to this
        ''' read-write property and I_TassPlusvAdd(True) binds to the read-only overload below.
        ''' </summary>
        Public Property I_TassPlusvAdd() As Decimal
            Get
                ' The column object is fetched from dt760_034 on every read rather than held in a
                ' field of the row, and its ColumnName is read at call time, so the name passed
                ' always follows that column object.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TassPlusvAddColumn), Me.dt760_034.I_TassPlusvAddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Because this setter also reads the row indexer, calling it on a row whose
                ' RowState is Deleted throws DeletedRowInaccessibleException from the indexer
                ' before SetField is reached.
                Me.SetField(Me(Me.dt760_034.I_TassPlusvAddColumn), Value, Me.dt760_034.I_TassPlusvAddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TassPlusvAdd(ByVal bolNegative As Boolean) As Decimal
            Get
                ' A deleted row throws the same way here, before GetFieldDec ever sees
                ' bolNegative.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TassPlusvAddColumn), Me.dt760_034.I_TassPlusvAddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_ImpSosT and the I_ImpSos properties that follow each map to their own column, so
        ''' assigning one leaves the others untouched.
        ''' </summary>
        Public Property I_ImpSosT() As Decimal
            Get
                ' The row indexer returns the field's default version. Between BeginEdit and
                ' EndEdit that is the proposed value; otherwise it is the current one.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosTColumn), Me.dt760_034.I_ImpSosTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' With Option Strict Off, a caller holding a Double or Integer can assign here
                ' without a cast. The conversion to Decimal happens before this setter runs, so
                ' assigning 2.5 arrives as 2.5D.
                Me.SetField(Me(Me.dt760_034.I_ImpSosTColumn), Value, Me.dt760_034.I_ImpSosTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading with either flag changes nothing in the row, so a caller can read the same
        ''' stored value with True and with False without any write in between.
        ''' </summary>
        Public ReadOnly Property I_ImpSosT(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosTColumn), Me.dt760_034.I_ImpSosTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_ImpSosM is a separate column from I_ImpSosM4, I_ImpSosM5, I_ImpSosMSezII and
        ''' I_ImpSosMRataI, and none of them is read or written by another's accessors.
        ''' </summary>
        Public Property I_ImpSosM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosMColumn), Me.dt760_034.I_ImpSosMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' A Double too large for Decimal fails in the caller's conversion with an
                ' OverflowException, so the setter and SetField are never entered for it.
                Me.SetField(Me(Me.dt760_034.I_ImpSosMColumn), Value, Me.dt760_034.I_ImpSosMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosM(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Only this overload lets a caller choose the flag; the parameterless getter fixes
                ' it at False.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosMColumn), Me.dt760_034.I_ImpSosMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each property in this class references its column six times: twice in the getter, twice
        ''' in the setter and twice in the overload. Copying a block to make a new property means
        ''' changing all six.
        ''' </summary>
        Public Property I_ImpSosM4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosM4Column), Me.dt760_034.I_ImpSosM4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value is a ByVal Decimal, so whatever SetField does with its argument cannot
                ' reach the caller's variable.
                Me.SetField(Me(Me.dt760_034.I_ImpSosM4Column), Value, Me.dt760_034.I_ImpSosM4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosM4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosM4Column), Me.dt760_034.I_ImpSosM4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_ImpSosM5 follows I_ImpSosM4 in the same pattern and stores into its own column only.
        ''' </summary>
        Public Property I_ImpSosM5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosM5Column), Me.dt760_034.I_ImpSosM5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The new value is passed without the flag, so reading this column back with the
                ' flag set returns whatever GetFieldDec makes of the stored amount, not a
                ' separately stored figure.
                Me.SetField(Me(Me.dt760_034.I_ImpSosM5Column), Value, Me.dt760_034.I_ImpSosM5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosM5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosM5Column), Me.dt760_034.I_ImpSosM5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_ImpSosMSezII has its own column and is not derived from the other I_ImpSos amounts.
        ''' </summary>
        Public Property I_ImpSosMSezII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosMSezIIColumn), Me.dt760_034.I_ImpSosMSezIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' As in the other setters, the name argument is read from the column object at the
                ' call, not written as a string literal.
                Me.SetField(Me(Me.dt760_034.I_ImpSosMSezIIColumn), Value, Me.dt760_034.I_ImpSosMSezIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosMSezII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosMSezIIColumn), Me.dt760_034.I_ImpSosMSezIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_Ac1QuadroM follows the same getter, setter and flagged-overload layout as the
        ''' properties around it.
        ''' </summary>
        Public Property I_Ac1QuadroM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac1QuadroMColumn), Me.dt760_034.I_Ac1QuadroMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' If the row indexer rejects the column, for example because it belongs to a
                ' different table, the exception is raised here before SetField is called.
                Me.SetField(Me(Me.dt760_034.I_Ac1QuadroMColumn), Value, Me.dt760_034.I_Ac1QuadroMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac1QuadroM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac1QuadroMColumn), Me.dt760_034.I_Ac1QuadroMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_ImpSosMRataI is independent of I_ImpSosM. Setting one to 100 leaves the other at
        ''' whatever it held.
        ''' </summary>
        Public Property I_ImpSosMRataI() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosMRataIColumn), Me.dt760_034.I_ImpSosMRataIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_ImpSosMRataIColumn), Value, Me.dt760_034.I_ImpSosMRataIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosMRataI(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is passed unchanged, with no check or default applied in this class.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosMRataIColumn), Me.dt760_034.I_ImpSosMRataIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This total is stored in bridator own column. No code here derives it from other fields, so
        ''' callers must set it themselves.
        ''' </summary>
        Public Property I_TotAdegua() As Decimal
            Get
                ' The getter reads only this column, so it returns the stored total even when the
                ' separate amounts have changed since it was last set.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TotAdeguaColumn), Me.dt760_034.I_TotAdeguaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Storing a total here recalculates nothing else.
                Me.SetField(Me(Me.dt760_034.I_TotAdeguaColumn), Value, Me.dt760_034.I_TotAdeguaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TotAdegua(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TotAdeguaColumn), Me.dt760_034.I_TotAdeguaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_IvaStudi_E, I_IvaStudi_F and I_IvaStudi_G use identical accessors on three separate
        ''' columns, which makes a copy-paste slip between them easy to miss.
        ''' </summary>
        Public Property I_IvaStudi_E() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_IvaStudi_EColumn), Me.dt760_034.I_IvaStudi_EColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writing E updates only the E column. F and G keep their values.
                Me.SetField(Me(Me.dt760_034.I_IvaStudi_EColumn), Value, Me.dt760_034.I_IvaStudi_EColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IvaStudi_E(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_IvaStudi_EColumn), Me.dt760_034.I_IvaStudi_EColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' For F, all six column references must name I_IvaStudi_FColumn, and none may be left
        ''' pointing at the E or G column.
        ''' </summary>
        Public Property I_IvaStudi_F() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_IvaStudi_FColumn), Me.dt760_034.I_IvaStudi_FColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_IvaStudi_FColumn), Value, Me.dt760_034.I_IvaStudi_FColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IvaStudi_F(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_IvaStudi_FColumn), Me.dt760_034.I_IvaStudi_FColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G is the last of the three I_IvaStudi amounts. Like E and F, it is read and written only
        ''' through its own column.
        ''' </summary>
        Public Property I_IvaStudi_G() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_IvaStudi_GColumn), Me.dt760_034.I_IvaStudi_GColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_IvaStudi_GColumn), Value, Me.dt760_034.I_IvaStudi_GColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IvaStudi_G(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_IvaStudi_GColumn), Me.dt760_034.I_IvaStudi_GColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_IvaStudi_E, I_IvaStudi_F and I_IvaStudi_G each write only their own column. Changing
        ''' any of them leaves this total as it was until a caller sets it again.
        ''' </summary>
        Public Property I_TotStudi() As Decimal
            Get
                ' I_TotStudi is read straight from its column. If E, F and G hold 10, 20 and 30
                ' but the total was never set, this returns whatever GetFieldDec gives for the
                ' unset field, not 60.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TotStudiColumn), Me.dt760_034.I_TotStudiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_TotStudiColumn), Value, Me.dt760_034.I_TotStudiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TotStudi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TotStudiColumn), Me.dt760_034.I_TotStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_DirCamPrinc and I_DirCamUniLoc are separate columns, and writing one does not touch
        ''' the other.
        ''' </summary>
        Public Property I_DirCamPrinc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_DirCamPrincColumn), Me.dt760_034.I_DirCamPrincColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_DirCamPrincColumn), Value, Me.dt760_034.I_DirCamPrincColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_DirCamPrinc(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This behaves the same as the other flagged overloads: same column, with the
                ' caller's flag passed through.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_DirCamPrincColumn), Me.dt760_034.I_DirCamPrincColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_DirCamUniLoc has its own column, and only this property's three accessors reference
        ''' it.
        ''' </summary>
        Public Property I_DirCamUniLoc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_DirCamUniLocColumn), Me.dt760_034.I_DirCamUniLocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_DirCamUniLocColumn), Value, Me.dt760_034.I_DirCamUniLocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_DirCamUniLoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_DirCamUniLocColumn), Me.dt760_034.I_DirCamUniLocColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column is independent of I_DirCamPrinc and I_DirCamUniLoc. For example, setting
        ''' those to 100 and 50 leaves this value unchanged unless the caller also assigns 150 here.
        ''' </summary>
        Public Property I_DirCamTot() As Decimal
            Get
                ' The total is read from its own column. No sum of the two amounts above is
                ' computed here.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_DirCamTotColumn), Me.dt760_034.I_DirCamTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField receives the total's prior value together with the new one, as every
                ' setter in this class passes both.
                Me.SetField(Me(Me.dt760_034.I_DirCamTotColumn), Value, Me.dt760_034.I_DirCamTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_DirCamTot(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This final overload follows the same rule as the rest: it reads the same column
                ' as the parameterless I_DirCamTot and differs only in the flag passed to
                ' GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dt760_034.I_DirCamTotColumn), Me.dt760_034.I_DirCamTotColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
