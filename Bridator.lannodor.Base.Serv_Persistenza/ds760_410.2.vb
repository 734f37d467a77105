Partial Public Class ds760_410
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_410Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every property follows the same pattern: the column object appears three times, as the
        ''' indexer argument, in the helper call, and as the source of the name. When adding or
        ''' copying a property, change all three references together. Otherwise the accessor reads
        ''' or writes one column while passing another column's name.
        ''' </summary>
        Public Property O3Rin1() As String
            Get
                ' The row indexer runs before GetFieldString is called, so ADO.NET's rules for
                ' reading a cell apply first. A column from another table throws
                ' ArgumentException, and a deleted row throws DeletedRowInaccessibleException,
                ' before the helper sees anything.
                Return Me.GetFieldString(Me(dt760_410.O3Rin1Column), dt760_410.O3Rin1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter also reads the current cell through the row indexer before passing
                ' the new value to SetField. Writing to a deleted row therefore fails on that
                ' read, not inside SetField. The new value is passed on as given, with no check
                ' here.
                Me.SetField(Me(dt760_410.O3Rin1Column), value, dt760_410.O3Rin1Column.ColumnName)
            End Set
        End Property

        Public Property O3Rev2() As String
            Get
                ' Called without a DataRowVersion, the indexer reads the Default version. That is
                ' the proposed value while the row is between BeginEdit and EndEdit, and the
                ' current value otherwise.
                Return Me.GetFieldString(Me(dt760_410.O3Rev2Column), dt760_410.O3Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The first two arguments to SetField are both plain values, so only their
                ' position separates the cell's present value from the incoming one. Keep that
                ' order when editing any setter.
                Me.SetField(Me(dt760_410.O3Rev2Column), value, dt760_410.O3Rev2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Within the O3 group the trailing digit runs from 1 through 6, each used once. Odd
        ''' numbers go on the Rin and Opz names and even numbers on the Rev names.
        ''' </summary>
        Public Property O3Opz3() As String
            Get
                ' The property is String whatever the column's DataType, so the cell reaches
                ' GetFieldString as Object and the helper alone shapes the returned String. A null
                ' cell arrives from the indexer as DBNull.Value.
                Return Me.GetFieldString(Me(dt760_410.O3Opz3Column), dt760_410.O3Opz3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The name passed last is the table column's ColumnName, read on every call. It
                ' can differ from the property name, and it follows a rename of the column with no
                ' change here.
                Me.SetField(Me(dt760_410.O3Opz3Column), value, dt760_410.O3Opz3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each property name equals the column member it uses minus the trailing "Column", as
        ''' O3Rev4 with O3Rev4Column. A search for either name finds its partner.
        ''' </summary>
        Public Property O3Rev4() As String
            Get
                ' No backing field exists; every read goes back to the row. Two reads of O3Rev4
                ' can therefore differ if the cell was written in between.
                Return Me.GetFieldString(Me(dt760_410.O3Rev4Column), dt760_410.O3Rev4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Even an assignment of the value already stored performs the indexer read first.
                ' The column lookup happens on every set, before SetField runs.
                Me.SetField(Me(dt760_410.O3Rev4Column), value, dt760_410.O3Rev4Column.ColumnName)
            End Set
        End Property

        Public Property O3Opz5() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O3Opz5Column), dt760_410.O3Opz5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' These accessors only touch the default version. To see the value as it stood at
                ' the last AcceptChanges, read Me(dt760_410.O3Opz5Column, DataRowVersion.Original)
                ' directly.
                Me.SetField(Me(dt760_410.O3Opz5Column), value, dt760_410.O3Opz5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' O3Rev6 is the highest number in the O3 group; each following group restarts at 1 under
        ''' its own prefix.
        ''' </summary>
        Public Property O3Rev6() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O3Rev6Column), dt760_410.O3Rev6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O3Rev6Column), value, dt760_410.O3Rev6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From O4 to O8 each prefix carries exactly two properties, Opz1 then Rev2, so those five
        ''' groups share one layout.
        ''' </summary>
        Public Property O4Opz1() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O4Opz1Column), dt760_410.O4Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O4Opz1Column), value, dt760_410.O4Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O4Rev2() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O4Rev2Column), dt760_410.O4Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O4Rev2Column), value, dt760_410.O4Rev2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' O5Opz1 and O4Opz1 differ only in the prefix digit. When copying a pair forward, change
        ''' that digit in every column reference, four per property across the getter and setter.
        ''' </summary>
        Public Property O5Opz1() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O5Opz1Column), dt760_410.O5Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O5Opz1Column), value, dt760_410.O5Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O5Rev2() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O5Rev2Column), dt760_410.O5Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O5Rev2Column), value, dt760_410.O5Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O6Opz1() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O6Opz1Column), dt760_410.O6Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O6Opz1Column), value, dt760_410.O6Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O6Rev2() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O6Rev2Column), dt760_410.O6Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O6Rev2Column), value, dt760_410.O6Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O7Opz1() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O7Opz1Column), dt760_410.O7Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O7Opz1Column), value, dt760_410.O7Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O7Rev2() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O7Rev2Column), dt760_410.O7Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O7Rev2Column), value, dt760_410.O7Rev2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' O8 is the last group with the two-property layout; O9 below uses a different numbering.
        ''' </summary>
        Public Property O8Opz1() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O8Opz1Column), dt760_410.O8Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O8Opz1Column), value, dt760_410.O8Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O8Rev2() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O8Rev2Column), dt760_410.O8Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O8Rev2Column), value, dt760_410.O8Rev2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The O9 group departs from the pair layout: Opz1 to Opz3 come first, then Rev4 and Rev5.
        ''' Its numbering continues across both kinds instead of restarting for Rev.
        ''' </summary>
        Public Property O9Opz1() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O9Opz1Column), dt760_410.O9Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O9Opz1Column), value, dt760_410.O9Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O9Opz2() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O9Opz2Column), dt760_410.O9Opz2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O9Opz2Column), value, dt760_410.O9Opz2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' O9Opz3 and O3Opz3 differ by one digit of the prefix. A property copied between those
        ''' groups still compiles while pointing at the other group's column if any reference is
        ''' missed.
        ''' </summary>
        Public Property O9Opz3() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O9Opz3Column), dt760_410.O9Opz3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O9Opz3Column), value, dt760_410.O9Opz3Column.ColumnName)
            End Set
        End Property

        Public Property O9Rev4() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O9Rev4Column), dt760_410.O9Rev4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O9Rev4Column), value, dt760_410.O9Rev4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' O9Rev5 closes the numbered fields; the O10 properties below are told apart by a
        ''' two-letter suffix instead of a digit.
        ''' </summary>
        Public Property O9Rev5() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O9Rev5Column), dt760_410.O9Rev5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O9Rev5Column), value, dt760_410.O9Rev5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each two-letter suffix in this per-country group is reused exactly in bridator column member
        ''' on _760_410DataTable. A new country field needs a matching column on the table, or this
        ''' code will not compile.
        ''' </summary>
        Public Property O10OpzBe() As String
            Get
                ' Ten properties share the O10 prefix, Be through Nl, and their accessors are
                ' identical apart from that suffix. A mistyped suffix still compiles if it names
                ' another existing O10 column.
                Return Me.GetFieldString(Me(dt760_410.O10OpzBeColumn), dt760_410.O10OpzBeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O10OpzBeColumn), value, dt760_410.O10OpzBeColumn.ColumnName)
            End Set
        End Property

        Public Property O10OpzDe() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O10OpzDeColumn), dt760_410.O10OpzDeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O10OpzDeColumn), value, dt760_410.O10OpzDeColumn.ColumnName)
            End Set
        End Property

        Public Property O10OpzDk() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O10OpzDkColumn), dt760_410.O10OpzDkColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O10OpzDkColumn), value, dt760_410.O10OpzDkColumn.ColumnName)
            End Set
        End Property

        Public Property O10OpzEl() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O10OpzElColumn), dt760_410.O10OpzElColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O10OpzElColumn), value, dt760_410.O10OpzElColumn.ColumnName)
            End Set
        End Property

        Public Property O10OpzEs() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O10OpzEsColumn), dt760_410.O10OpzEsColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O10OpzEsColumn), value, dt760_410.O10OpzEsColumn.ColumnName)
            End Set
        End Property

        Public Property O10OpzFr() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O10OpzFrColumn), dt760_410.O10OpzFrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O10OpzFrColumn), value, dt760_410.O10OpzFrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Xi is declared between Fr and Ie, out of alphabetical order. Declaration order has no
        ''' effect, since each accessor names its own column directly.
        ''' </summary>
        Public Property O10OpzXi() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O10OpzXiColumn), dt760_410.O10OpzXiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O10OpzXiColumn), value, dt760_410.O10OpzXiColumn.ColumnName)
            End Set
        End Property

        Public Property O10OpzIe() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O10OpzIeColumn), dt760_410.O10OpzIeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O10OpzIeColumn), value, dt760_410.O10OpzIeColumn.ColumnName)
            End Set
        End Property

        Public Property O10OpzLu() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O10OpzLuColumn), dt760_410.O10OpzLuColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_410.O10OpzLuColumn), value, dt760_410.O10OpzLuColumn.ColumnName)
            End Set
        End Property

        Public Property O10OpzNl() As String
            Get
                ' Like every getter here, this one returns whatever GetFieldString produces for
                ' the cell, with nothing cached. Each read of O10OpzNl costs one column lookup.
                Return Me.GetFieldString(Me(dt760_410.O10OpzNlColumn), dt760_410.O10OpzNlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As with the other setters, nothing here catches an exception from the indexer
                ' read or from SetField, so a failure in either reaches the caller that made the
                ' assignment.
                Me.SetField(Me(dt760_410.O10OpzNlColumn), value, dt760_410.O10OpzNlColumn.ColumnName)
            End Set
        End Property


    End Class
End Class
