Option Strict Off
Option Explicit On

Partial Public Class ds760_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Gives typed Long access to the cells of a row in the dt760_003 table, with one property
        ''' pair per column. Every read goes through the base-class GetFieldlong with the current
        ''' cell, the column name and a Boolean flag. Every write goes through SetField with the
        ''' current cell, the new value and the column name. The parameterless form of each property
        ''' reads with the flag False and also writes, while the overload taking bolNegative only
        ''' reads and passes the caller's flag on. The row is the only shared state, so the items do
        ''' not depend on one another and can be read or set in any order.
        ''' </summary>
        Public Property BILANCI_ImmImmat() As Long
            Get
                ' Each getter and setter hands the cell and bridator column name to the base-class
                ' helpers. The same pattern repeats for every item below. Adding an item needs the
                ' property pair here and a matching Column property on dt760_003.
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_ImmImmatColumn), Me.dt760_003.BILANCI_ImmImmatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is a Long. With Option Strict Off a caller may pass a Double or Decimal,
                ' and VB converts it implicitly, rounding half to even: 2.5 is stored as 2 and 3.5
                ' as 4. Round explicitly beforehand if a different rule is wanted.
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_ImmImmatColumn), Value, Me.dt760_003.BILANCI_ImmImmatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only, so all writes go through the parameterless property. The
        ''' flag is passed unchanged to GetFieldlong, whereas the parameterless getter always passes
        ''' False. Both read the same column, so one stored value serves both views.
        ''' </summary>
        Public ReadOnly Property BILANCI_ImmImmat(ByVal bolNegative As Boolean) As Long
            Get
                ' When bolNegative is False these arguments match the parameterless getter
                ' exactly, so BILANCI_ImmImmat(False) and BILANCI_ImmImmat return the same value
                ' for the same cell. Only True can take a different path, and that choice is made
                ' inside GetFieldlong, not here.
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_ImmImmatColumn), Me.dt760_003.BILANCI_ImmImmatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_FdoAmmort() As Long
            Get
                ' The column object is fetched from dt760_003 twice per read, once to index the
                ' row and once for its name. Pointing an item at a different Column property
                ' therefore means changing both references on each such line.
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_FdoAmmortColumn), Me.dt760_003.BILANCI_FdoAmmortColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField takes its arguments in a different order from GetFieldlong: current
                ' cell first, new value second, column name last, and no flag. A getter line
                ' copied into a setter without reordering would pass the name where the value
                ' belongs, and Option Strict Off may let that compile.
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_FdoAmmortColumn), Value, Me.dt760_003.BILANCI_FdoAmmortColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks between the two BILANCI_FdoAmmort properties by argument count. A call with no
        ''' argument selects the read-write form, and a call with one argument selects this
        ''' read-only form.
        ''' </summary>
        Public ReadOnly Property BILANCI_FdoAmmort(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_FdoAmmortColumn), Me.dt760_003.BILANCI_FdoAmmortColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_ImmMat() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_ImmMatColumn), Me.dt760_003.BILANCI_ImmMatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Under Option Strict Off a Double such as 1E19 passed here is beyond the Long
                ' maximum of 9,223,372,036,854,775,807. It throws OverflowException at the call,
                ' before SetField runs, so the cell keeps its old value.
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_ImmMatColumn), Value, Me.dt760_003.BILANCI_ImmMatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_ImmMat(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_ImmMatColumn), Me.dt760_003.BILANCI_ImmMatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_ImmFin() As Long
            Get
                ' Indexing the row by DataColumn returns its default version of the cell. That is
                ' the proposed value while an edit opened with BeginEdit is pending, and the
                ' current value otherwise.
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_ImmFinColumn), Me.dt760_003.BILANCI_ImmFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me.Item is evaluated before SetField is entered. On a row that has been deleted,
                ' that read throws DeletedRowInaccessibleException, so the setter stops before any
                ' write.
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_ImmFinColumn), Value, Me.dt760_003.BILANCI_ImmFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_ImmFin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_ImmFinColumn), Me.dt760_003.BILANCI_ImmFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_Rimanenze() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_RimanenzeColumn), Me.dt760_003.BILANCI_RimanenzeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_RimanenzeColumn), Value, Me.dt760_003.BILANCI_RimanenzeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_Rimanenze(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_RimanenzeColumn), Me.dt760_003.BILANCI_RimanenzeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_CrClienti() As Long
            Get
                ' Nothing is cached on the row object. Each call reads the DataRow again, so it
                ' also sees values changed directly through the row's indexer rather than through
                ' these properties.
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_CrClientiColumn), Me.dt760_003.BILANCI_CrClientiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_CrClientiColumn), Value, Me.dt760_003.BILANCI_CrClientiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_CrClienti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_CrClientiColumn), Me.dt760_003.BILANCI_CrClientiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_AltriCred() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_AltriCredColumn), Me.dt760_003.BILANCI_AltriCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_AltriCredColumn), Value, Me.dt760_003.BILANCI_AltriCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_AltriCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_AltriCredColumn), Me.dt760_003.BILANCI_AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_AttFinNoImm() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_AttFinNoImmColumn), Me.dt760_003.BILANCI_AttFinNoImmColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_AttFinNoImmColumn), Value, Me.dt760_003.BILANCI_AttFinNoImmColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_AttFinNoImm(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_AttFinNoImmColumn), Me.dt760_003.BILANCI_AttFinNoImmColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_DispLiq() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_DispLiqColumn), Me.dt760_003.BILANCI_DispLiqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A negative Long such as -500 is passed through as given. No setter in this class
                ' checks sign or range, so any limit has to come from SetField or from the column
                ' itself.
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_DispLiqColumn), Value, Me.dt760_003.BILANCI_DispLiqColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_DispLiq(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_DispLiqColumn), Me.dt760_003.BILANCI_DispLiqColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_RatRiscAtt() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_RatRiscAttColumn), Me.dt760_003.BILANCI_RatRiscAttColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_RatRiscAttColumn), Value, Me.dt760_003.BILANCI_RatRiscAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_RatRiscAtt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_RatRiscAttColumn), Me.dt760_003.BILANCI_RatRiscAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This total has bridator own column. Setting any of the BILANCI_ items above does not change
        ''' it, and writing it does not touch them. Nothing in this class recomputes it from the
        ''' items.
        ''' </summary>
        Public Property TotAttivo() As Long
            Get
                ' For example, raising BILANCI_DispLiq from 100 to 150 leaves TotAttivo at
                ' whatever it held before. A caller that needs the two to agree must write
                ' TotAttivo itself after changing the items.
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.TotAttivoColumn), Me.dt760_003.TotAttivoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_003.TotAttivoColumn), Value, Me.dt760_003.TotAttivoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAttivo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.TotAttivoColumn), Me.dt760_003.TotAttivoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BILANCI_PN_Iniz and BILANCI_PN are separate columns. Neither accessor reads or updates
        ''' the other.
        ''' </summary>
        Public Property BILANCI_PN_Iniz() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_PN_InizColumn), Me.dt760_003.BILANCI_PN_InizColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing BILANCI_PN_Iniz = 1000 and then BILANCI_PN = 1200 leaves each cell as
                ' written. Because each write targets its own cell, the two writes can be done in
                ' either order.
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_PN_InizColumn), Value, Me.dt760_003.BILANCI_PN_InizColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_PN_Iniz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_PN_InizColumn), Me.dt760_003.BILANCI_PN_InizColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_PN() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_PNColumn), Me.dt760_003.BILANCI_PNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_PNColumn), Value, Me.dt760_003.BILANCI_PNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_PN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_PNColumn), Me.dt760_003.BILANCI_PNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_FdoRisc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_FdoRiscColumn), Me.dt760_003.BILANCI_FdoRiscColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_FdoRiscColumn), Value, Me.dt760_003.BILANCI_FdoRiscColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_FdoRisc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_FdoRiscColumn), Me.dt760_003.BILANCI_FdoRiscColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_TFR() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_TFRColumn), Me.dt760_003.BILANCI_TFRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_TFRColumn), Value, Me.dt760_003.BILANCI_TFRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_TFR(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_TFRColumn), Me.dt760_003.BILANCI_TFRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BILANCI_DebEntro12, BILANCI_DebOltre12 and BILANCI_DebFor are each stored on their own.
        ''' No accessor here checks or keeps any sum between them.
        ''' </summary>
        Public Property BILANCI_DebEntro12() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_DebEntro12Column), Me.dt760_003.BILANCI_DebEntro12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting BILANCI_DebEntro12 = 40 and BILANCI_DebOltre12 = 60 stores 40 and 60 and
                ' nothing else. No value of 100 is produced or compared against BILANCI_DebFor by
                ' this class.
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_DebEntro12Column), Value, Me.dt760_003.BILANCI_DebEntro12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_DebEntro12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_DebEntro12Column), Me.dt760_003.BILANCI_DebEntro12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_DebOltre12() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_DebOltre12Column), Me.dt760_003.BILANCI_DebOltre12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_DebOltre12Column), Value, Me.dt760_003.BILANCI_DebOltre12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_DebOltre12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_DebOltre12Column), Me.dt760_003.BILANCI_DebOltre12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BILANCI_DebFor() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_DebForColumn), Me.dt760_003.BILANCI_DebForColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_003.BILANCI_DebForColumn), Value, Me.dt760_003.BILANCI_DebForColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BILANCI_DebFor(ByVal bolNegative As Boolean) As Long
            Get
                ' With Option Strict Off a numeric argument is converted to Boolean implicitly.
                ' BILANCI_DebFor(1) therefore passes True to GetFieldlong and BILANCI_DebFor(0)
                ' passes False, the same as the parameterless getter.
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BILANCI_DebForColumn), Me.dt760_003.BILANCI_DebForColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class


End Class
