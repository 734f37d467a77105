' Wraps columns of a _BIL_001 row as String properties, here contact and residence columns grouped
' by the suffixes AmmiCon4, AmmiCon5, PresDir and PresDel. Every getter fetches the cell through
' the DataRow indexer, using the column object exposed by dtBIL_001, and passes it with that
' column's ColumnName to GetFieldString inherited through DataRowBase. Every setter passes the
' current cell, the new value and the same name to SetField. The accessors keep no state of their
' own and none calls another, so the properties impose no call order on each other. Option Strict
' Off lets the Object returned by the indexer meet the base methods' parameters through run-time
' conversion rather than compile-time checks.
Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each property names bridator column four times across the getter and setter. When a property
        ''' is copied to make a new one, all four must be changed together. A setter left pointing
        ''' at the old column writes into another person's field, and no error is raised.
        ''' </summary>
        Public Property IndResAmmiCon4() As String
            Get
                ' The column appears twice in each accessor, once to fetch the cell and once for
                ' bridator name. Both must be the same column, or the value comes from one field while
                ' the name reported for it belongs to another.
                Return Me.GetFieldString(Me(Me.dtBIL_001.IndResAmmiCon4Column), Me.dtBIL_001.IndResAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.IndResAmmiCon4Column), Value, Me.dtBIL_001.IndResAmmiCon4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The name string comes from the column's ColumnName, not from the property name, so
        ''' renaming a column in dtBIL_001 changes what GetFieldString and SetField receive without
        ''' any edit here, and a property can be renamed without changing the column it maps.
        ''' </summary>
        Public Property TelefonoAmmiCon4() As String
            Get
                ' If dtBIL_001 is Nothing, the member access throws NullReferenceException before
                ' GetFieldString is reached; if it yields a column from a table other than this
                ' row's, the DataRow indexer throws ArgumentException instead of returning a
                ' value.
                Return Me.GetFieldString(Me(Me.dtBIL_001.TelefonoAmmiCon4Column), Me.dtBIL_001.TelefonoAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The indexer read of the cell happens before SetField is called, so on a row in
                ' the Deleted state, whose current version cannot be read, the setter fails at
                ' that read and SetField never sees the new value.
                Me.SetField(Me(Me.dtBIL_001.TelefonoAmmiCon4Column), Value, Me.dtBIL_001.TelefonoAmmiCon4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' An unset cell comes back from the indexer as DBNull.Value rather than Nothing, so the
        ''' getter hands GetFieldString a DBNull object, and what string a caller sees for an empty
        ''' cell is decided there.
        ''' </summary>
        Public Property EMailAmmiCon4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.EMailAmmiCon4Column), Me.dtBIL_001.EMailAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.EMailAmmiCon4Column), Value, Me.dtBIL_001.EMailAmmiCon4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The AmmiCon5 group starts here with eight columns in this order: CodFis, CodComRes,
        ''' ComRes, PrRes, CapRes, IndRes, Telefono, EMail; the PresDir group below repeats the same
        ''' eight.
        ''' </summary>
        Public Property CodFisAmmiCon5() As String
            Get
                ' Visual Basic evaluates the arguments left to right, so the cell is read before
                ' ColumnName is fetched, and a failure in the indexer stops the call before the
                ' name is touched.
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodFisAmmiCon5Column), Me.dtBIL_001.CodFisAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Value is passed on unchanged; any trimming, length check or conversion is up to
                ' SetField, since this setter does not inspect it.
                Me.SetField(Me(Me.dtBIL_001.CodFisAmmiCon5Column), Value, Me.dtBIL_001.CodFisAmmiCon5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComResAmmiCon5 and ComResAmmiCon5 are separate columns with separate accessors, and
        ''' nothing in these accessors links them, so writing one leaves the other as it was.
        ''' </summary>
        Public Property CodComResAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComResAmmiCon5Column), Me.dtBIL_001.CodComResAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComResAmmiCon5Column), Value, Me.dtBIL_001.CodComResAmmiCon5Column.ColumnName)
            End Set
        End Property

        Public Property ComResAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComResAmmiCon5Column), Me.dtBIL_001.ComResAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ComResAmmiCon5Column), Value, Me.dtBIL_001.ComResAmmiCon5Column.ColumnName)
            End Set
        End Property

        Public Property PrResAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.PrResAmmiCon5Column), Me.dtBIL_001.PrResAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.PrResAmmiCon5Column), Value, Me.dtBIL_001.PrResAmmiCon5Column.ColumnName)
            End Set
        End Property

        Public Property CapResAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CapResAmmiCon5Column), Me.dtBIL_001.CapResAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.CapResAmmiCon5Column), Value, Me.dtBIL_001.CapResAmmiCon5Column.ColumnName)
            End Set
        End Property

        Public Property IndResAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.IndResAmmiCon5Column), Me.dtBIL_001.IndResAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.IndResAmmiCon5Column), Value, Me.dtBIL_001.IndResAmmiCon5Column.ColumnName)
            End Set
        End Property

        Public Property TelefonoAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.TelefonoAmmiCon5Column), Me.dtBIL_001.TelefonoAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.TelefonoAmmiCon5Column), Value, Me.dtBIL_001.TelefonoAmmiCon5Column.ColumnName)
            End Set
        End Property

        Public Property EMailAmmiCon5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.EMailAmmiCon5Column), Me.dtBIL_001.EMailAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.EMailAmmiCon5Column), Value, Me.dtBIL_001.EMailAmmiCon5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The PresDir group mirrors the AmmiCon5 accessors column for column; a change to how
        ''' values are read or written, such as calling another base-class method, has to be
        ''' repeated in each accessor because each one makes its own call instead of sharing a
        ''' helper.
        ''' </summary>
        Public Property CodFisPresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodFisPresDirColumn), Me.dtBIL_001.CodFisPresDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.CodFisPresDirColumn), Value, Me.dtBIL_001.CodFisPresDirColumn.ColumnName)
            End Set
        End Property

        Public Property CodComResPresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComResPresDirColumn), Me.dtBIL_001.CodComResPresDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComResPresDirColumn), Value, Me.dtBIL_001.CodComResPresDirColumn.ColumnName)
            End Set
        End Property

        Public Property ComResPresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComResPresDirColumn), Me.dtBIL_001.ComResPresDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ComResPresDirColumn), Value, Me.dtBIL_001.ComResPresDirColumn.ColumnName)
            End Set
        End Property

        Public Property PrResPresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.PrResPresDirColumn), Me.dtBIL_001.PrResPresDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.PrResPresDirColumn), Value, Me.dtBIL_001.PrResPresDirColumn.ColumnName)
            End Set
        End Property

        Public Property CapResPresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CapResPresDirColumn), Me.dtBIL_001.CapResPresDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.CapResPresDirColumn), Value, Me.dtBIL_001.CapResPresDirColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The indexer is used without a DataRowVersion argument, so the getter reads the default
        ''' version: the proposed value while the row is inside an edit, otherwise the current one;
        ''' the original value is not reachable through this property.
        ''' </summary>
        Public Property IndResPresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.IndResPresDirColumn), Me.dtBIL_001.IndResPresDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.IndResPresDirColumn), Value, Me.dtBIL_001.IndResPresDirColumn.ColumnName)
            End Set
        End Property

        Public Property TelefonoPresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.TelefonoPresDirColumn), Me.dtBIL_001.TelefonoPresDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.TelefonoPresDirColumn), Value, Me.dtBIL_001.TelefonoPresDirColumn.ColumnName)
            End Set
        End Property

        Public Property EMailPresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.EMailPresDirColumn), Me.dtBIL_001.EMailPresDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.EMailPresDirColumn), Value, Me.dtBIL_001.EMailPresDirColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The PresDel group runs from CodFis through Telefono in this class, in the same column
        ''' order as the groups above.
        ''' </summary>
        Public Property CodFisPresDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodFisPresDelColumn), Me.dtBIL_001.CodFisPresDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.CodFisPresDelColumn), Value, Me.dtBIL_001.CodFisPresDelColumn.ColumnName)
            End Set
        End Property

        Public Property CodComResPresDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CodComResPresDelColumn), Me.dtBIL_001.CodComResPresDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the cell's content, not the DataColumn, so the name string is
                ' the only column identity it is given.
                Me.SetField(Me(Me.dtBIL_001.CodComResPresDelColumn), Value, Me.dtBIL_001.CodComResPresDelColumn.ColumnName)
            End Set
        End Property

        Public Property ComResPresDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.ComResPresDelColumn), Me.dtBIL_001.ComResPresDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.ComResPresDelColumn), Value, Me.dtBIL_001.ComResPresDelColumn.ColumnName)
            End Set
        End Property

        Public Property PrResPresDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.PrResPresDelColumn), Me.dtBIL_001.PrResPresDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.PrResPresDelColumn), Value, Me.dtBIL_001.PrResPresDelColumn.ColumnName)
            End Set
        End Property

        Public Property CapResPresDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.CapResPresDelColumn), Me.dtBIL_001.CapResPresDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.CapResPresDelColumn), Value, Me.dtBIL_001.CapResPresDelColumn.ColumnName)
            End Set
        End Property

        Public Property IndResPresDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_001.IndResPresDelColumn), Me.dtBIL_001.IndResPresDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.IndResPresDelColumn), Value, Me.dtBIL_001.IndResPresDelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' New accessors for further columns follow the same pattern: two arguments for
        ''' GetFieldString and three for SetField, each taken from one column member of dtBIL_001.
        ''' </summary>
        Public Property TelefonoPresDel() As String
            Get
                ' If GetFieldString returns a type wider than String, Option Strict Off lets the
                ' narrowing happen at run time, where a failed conversion throws
                ' InvalidCastException instead of being caught by the compiler.
                Return Me.GetFieldString(Me(Me.dtBIL_001.TelefonoPresDelColumn), Me.dtBIL_001.TelefonoPresDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_001.TelefonoPresDelColumn), Value, Me.dtBIL_001.TelefonoPresDelColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
