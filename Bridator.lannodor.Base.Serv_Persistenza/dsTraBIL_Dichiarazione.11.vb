' Gives one row of the table held in dtBIL_001 typed String access to its columns, with every
' property going through two base-class helpers instead of reading or writing cells itself. A
' getter fetches the raw cell with the row's default indexer and passes it, with the column name,
' to GetFieldString, which decides how the stored object becomes a String. A setter passes
' SetField the cell's current content, the new value and the column name, so the base class sees
' the old and new values together. The columns continue numbered groups of residence and contact
' fields and end with CodFisPres. No property keeps state of its own; the row's cells are the only
' storage.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _BIL_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Each accessor names bridator column three times: in the indexer, in the ...Column member and
        ''' in the ColumnName passed along. All three must match the property name. A slip such as
        ''' CodFisColleLiqui4 using CodFisColleLiqui3Column would still compile, but it would
        ''' quietly read and write another member's data.
        ''' </summary>
        Public Property EMailColleLiqui2() As String
            Get
                ' The indexer runs before GetFieldString, so the raw cell is already read when the
                ' helper starts. Any handling of an empty or missing value for this column happens
                ' inside that helper, not in the property.
                Return Me.GetFieldString(Me(dtBIL_001.EMailColleLiqui2Column), dtBIL_001.EMailColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(column) here yields the value stored before this assignment, not the incoming
                ' one. SetField gets both, so a setter that dropped this first argument would stop
                ' giving the base method the old value. Because the cell is read first, whatever
                ' the indexer does for the row's current state also happens on every write.
                Me.SetField(Me(dtBIL_001.EMailColleLiqui2Column), Value, dtBIL_001.EMailColleLiqui2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Group 3 starts here and runs through EMailColleLiqui3. Groups 4 and 5 below use the same
        ''' eight fields in the same order: CodFis, CodComRes, ComRes, PrRes, CapRes, IndRes,
        ''' Telefono, EMail.
        ''' </summary>
        Public Property CodFisColleLiqui3() As String
            Get
                ' The getter always declares String, whatever the column stores. Any format or
                ' length rule for this value is not applied here, so it has to come from
                ' GetFieldString or from the caller.
                Return Me.GetFieldString(Me(dtBIL_001.CodFisColleLiqui3Column), dtBIL_001.CodFisColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Value arrives as String, so callers holding other types must convert before
                ' assigning. Setting Nothing is passed straight to SetField, and what it stores
                ' for that case is decided there.
                Me.SetField(Me(dtBIL_001.CodFisColleLiqui3Column), Value, dtBIL_001.CodFisColleLiqui3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodComResColleLiqui3 and ComResColleLiqui3 are separate columns. Writing one never
        ''' updates the other, so code that changes one must set the other itself if both have to
        ''' agree.
        ''' </summary>
        Public Property CodComResColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.CodComResColleLiqui3Column), dtBIL_001.CodComResColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.CodComResColleLiqui3Column), Value, dtBIL_001.CodComResColleLiqui3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter and setter read and write only ComResColleLiqui3Column. Nothing here checks
        ''' it against CodComResColleLiqui3.
        ''' </summary>
        Public Property ComResColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.ComResColleLiqui3Column), dtBIL_001.ComResColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.ComResColleLiqui3Column), Value, dtBIL_001.ComResColleLiqui3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' PrResColleLiqui3 follows the same read-through and write-through pattern. Neither
        ''' accessor trims, pads or validates the value before the base helpers see it.
        ''' </summary>
        Public Property PrResColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.PrResColleLiqui3Column), dtBIL_001.PrResColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.PrResColleLiqui3Column), Value, dtBIL_001.PrResColleLiqui3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Values are stored as given. An empty string and Nothing reach SetField as different
        ''' inputs, so any difference between them is decided by the base class.
        ''' </summary>
        Public Property CapResColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.CapResColleLiqui3Column), dtBIL_001.CapResColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.CapResColleLiqui3Column), Value, dtBIL_001.CapResColleLiqui3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' IndResColleLiqui3 and the fields after it in the group have no dependencies on one
        ''' another. They can be assigned in any order.
        ''' </summary>
        Public Property IndResColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.IndResColleLiqui3Column), dtBIL_001.IndResColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.IndResColleLiqui3Column), Value, dtBIL_001.IndResColleLiqui3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TelefonoColleLiqui3 is a plain text column here. Digits, spaces or prefixes pass through
        ''' unchanged in both directions.
        ''' </summary>
        Public Property TelefonoColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.TelefonoColleLiqui3Column), dtBIL_001.TelefonoColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.TelefonoColleLiqui3Column), Value, dtBIL_001.TelefonoColleLiqui3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' EMailColleLiqui3 closes group 3. The next property moves on to suffix 4 and starts again
        ''' with CodFis.
        ''' </summary>
        Public Property EMailColleLiqui3() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.EMailColleLiqui3Column), dtBIL_001.EMailColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.EMailColleLiqui3Column), Value, dtBIL_001.EMailColleLiqui3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Group 4 repeats group 3 with the suffix changed. Adding a further group means writing
        ''' all eight properties again, each pointing at its own set of columns.
        ''' </summary>
        Public Property CodFisColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.CodFisColleLiqui4Column), dtBIL_001.CodFisColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.CodFisColleLiqui4Column), Value, dtBIL_001.CodFisColleLiqui4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As in group 3, CodComResColleLiqui4 and ComResColleLiqui4 are stored separately and are
        ''' not kept in step by this class.
        ''' </summary>
        Public Property CodComResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.CodComResColleLiqui4Column), dtBIL_001.CodComResColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.CodComResColleLiqui4Column), Value, dtBIL_001.CodComResColleLiqui4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ComResColleLiqui4 keeps the same pattern. The getter returns GetFieldString's result
        ''' unchanged, and the setter returns nothing to the caller.
        ''' </summary>
        Public Property ComResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.ComResColleLiqui4Column), dtBIL_001.ComResColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.ComResColleLiqui4Column), Value, dtBIL_001.ComResColleLiqui4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A write here touches only PrResColleLiqui4Column. Other groups' PrRes columns are
        ''' untouched even when they hold the same value.
        ''' </summary>
        Public Property PrResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.PrResColleLiqui4Column), dtBIL_001.PrResColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.PrResColleLiqui4Column), Value, dtBIL_001.PrResColleLiqui4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CapResColleLiqui4 is declared String, not a number. Leading zeros in the stored text are
        ''' kept unless GetFieldString or SetField changes them.
        ''' </summary>
        Public Property CapResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.CapResColleLiqui4Column), dtBIL_001.CapResColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.CapResColleLiqui4Column), Value, dtBIL_001.CapResColleLiqui4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' IndResColleLiqui4 passes the value through as it stands. Any length limit on the column
        ''' is enforced outside these accessors.
        ''' </summary>
        Public Property IndResColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.IndResColleLiqui4Column), dtBIL_001.IndResColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.IndResColleLiqui4Column), Value, dtBIL_001.IndResColleLiqui4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TelefonoColleLiqui4 follows the same two-helper path as every other property in this
        ''' row.
        ''' </summary>
        Public Property TelefonoColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.TelefonoColleLiqui4Column), dtBIL_001.TelefonoColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.TelefonoColleLiqui4Column), Value, dtBIL_001.TelefonoColleLiqui4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' EMailColleLiqui4 ends group 4. No property in this file reads across groups, so each
        ''' group can be filled or left empty on its own.
        ''' </summary>
        Public Property EMailColleLiqui4() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.EMailColleLiqui4Column), dtBIL_001.EMailColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.EMailColleLiqui4Column), Value, dtBIL_001.EMailColleLiqui4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Group 5 is the last numbered group in this file and uses the same eight-field layout.
        ''' </summary>
        Public Property CodFisColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.CodFisColleLiqui5Column), dtBIL_001.CodFisColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.CodFisColleLiqui5Column), Value, dtBIL_001.CodFisColleLiqui5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodComResColleLiqui5 and ComResColleLiqui5 again sit in two independent columns.
        ''' </summary>
        Public Property CodComResColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.CodComResColleLiqui5Column), dtBIL_001.CodComResColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.CodComResColleLiqui5Column), Value, dtBIL_001.CodComResColleLiqui5Column.ColumnName)
            End Set
        End Property
        Public Property ComResColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.ComResColleLiqui5Column), dtBIL_001.ComResColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.ComResColleLiqui5Column), Value, dtBIL_001.ComResColleLiqui5Column.ColumnName)
            End Set
        End Property
        Public Property PrResColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.PrResColleLiqui5Column), dtBIL_001.PrResColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.PrResColleLiqui5Column), Value, dtBIL_001.PrResColleLiqui5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CapResColleLiqui5 is stored as text like the other CapRes columns, so comparisons on it
        ''' are string comparisons.
        ''' </summary>
        Public Property CapResColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.CapResColleLiqui5Column), dtBIL_001.CapResColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.CapResColleLiqui5Column), Value, dtBIL_001.CapResColleLiqui5Column.ColumnName)
            End Set
        End Property
        Public Property IndResColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.IndResColleLiqui5Column), dtBIL_001.IndResColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.IndResColleLiqui5Column), Value, dtBIL_001.IndResColleLiqui5Column.ColumnName)
            End Set
        End Property
        Public Property TelefonoColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.TelefonoColleLiqui5Column), dtBIL_001.TelefonoColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.TelefonoColleLiqui5Column), Value, dtBIL_001.TelefonoColleLiqui5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' EMailColleLiqui5 closes the numbered run. What follows has no group suffix.
        ''' </summary>
        Public Property EMailColleLiqui5() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_001.EMailColleLiqui5Column), dtBIL_001.EMailColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_001.EMailColleLiqui5Column), Value, dtBIL_001.EMailColleLiqui5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodFisPres is the only property here outside the numbered groups. It uses the same
        ''' helper calls, so it behaves like any other String column of the row.
        ''' </summary>
        Public Property CodFisPres() As String
            Get
                ' Like every getter above, it reads the cell through the indexer and passes the
                ' column's own name, so GetFieldString can tell which column it is working on.
                Return Me.GetFieldString(Me(dtBIL_001.CodFisPresColumn), dtBIL_001.CodFisPresColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The column name passed here is taken from CodFisPresColumn itself rather than
                ' written as a literal. If the column is renamed in the table definition, the name
                ' handed to SetField changes with it.
                Me.SetField(Me(dtBIL_001.CodFisPresColumn), Value, dtBIL_001.CodFisPresColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
