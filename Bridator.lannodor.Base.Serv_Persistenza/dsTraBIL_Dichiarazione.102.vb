Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    Partial Public Class _BIL_006Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each Long amount comes as a pair: this read/write property and a read-only overload of
        ''' the same name that takes bolNegative. The plain getter passes False, so OltreD14 and
        ''' OltreD14(False) always return the same value.
        ''' </summary>
        Public Property OltreD14() As Long
            Get
                ' The cell value and the column name are both taken from the same column object.
                ' When adding or copying an accessor, point both at one column, since GetFieldlong
                ' receives them together.
                Return GetFieldlong(Me.Item(Me.dtBIL_006.OltreD14Column), dtBIL_006.OltreD14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go only through the parameterless form. The bolNegative overload has no
                ' setter, so the flag matters only when reading.
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.OltreD14Column), Value, dtBIL_006.OltreD14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag goes straight to GetFieldlong, and this overload adds no logic of bridator own. Each
        ''' caller picks the negative-value handling for each read.
        ''' </summary>
        Public ReadOnly Property OltreD14(ByVal bolNegative As Boolean) As Long
            Get
                ' This read-only overload and the read/write OltreD14 hand GetFieldlong the same
                ' cell and the same column name. Only the third argument differs, so
                ' OltreD14(True) and OltreD14 can give different results only through what
                ' GetFieldlong does with that flag.
                Return GetFieldlong(Me.Item(Me.dtBIL_006.OltreD14Column), dtBIL_006.OltreD14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Oltre5D14 and OltreD14 differ by one character, in both the property name and the column
        ''' name. When editing either one, check that its getter, overload and setter all point at
        ''' Oltre5D14Column. A mix-up would still compile and would quietly read or write the
        ''' neighbouring cell.
        ''' </summary>
        Public Property Oltre5D14() As Long
            Get
                ' Me.Item with a DataColumn argument is the standard DataRow indexer. It throws if
                ' the column does not belong to this row's table, so every column used here must
                ' come from that table.
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Oltre5D14Column), dtBIL_006.Oltre5D14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The type argument Of Long matches the property type and the Long that
                ' GetFieldlong returns. Changing the property to another numeric type means
                ' changing this argument and the getters together, or reads and writes would
                ' disagree on the stored type.
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.Oltre5D14Column), Value, dtBIL_006.Oltre5D14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB tells this overload apart from the read/write Oltre5D14 by its parameter list alone.
        ''' Oltre5D14 with no argument binds to the property above, and Oltre5D14(True) binds here.
        ''' </summary>
        Public ReadOnly Property Oltre5D14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Oltre5D14Column), dtBIL_006.Oltre5D14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' D follows the same three-part call as every Long accessor: the cell from Me.Item, the
        ''' name from ColumnName, then a flag or a value. All three refer to DColumn.
        ''' </summary>
        Public Property D() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.DColumn), dtBIL_006.DColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' ColumnName is read from the column object on each call rather than stored. A
                ' renamed DColumn is therefore passed under its new name without editing this
                ' line.
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.DColumn), Value, dtBIL_006.DColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, D(True) calls GetFieldlong(Me.Item(DColumn), DColumn.ColumnName, True),
        ''' while D and D(False) both make the identical call with False.
        ''' </summary>
        Public ReadOnly Property D(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.DColumn), dtBIL_006.DColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' VarD and CommentoVarD are separate columns that are read and written independently.
        ''' Setting one leaves the other untouched, and nothing in this class links them.
        ''' </summary>
        Public Property VarD() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.VarDColumn), dtBIL_006.VarDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.VarDColumn), Value, dtBIL_006.VarDColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarD(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.VarDColumn), dtBIL_006.VarDColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' EntroD and OltreD below are independent columns. Nothing here keeps their values in
        ''' step, so any relation between them is up to the code that sets them.
        ''' </summary>
        Public Property EntroD() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.EntroDColumn), dtBIL_006.EntroDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.EntroDColumn), Value, dtBIL_006.EntroDColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EntroD(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.EntroDColumn), dtBIL_006.EntroDColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property OltreD() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.OltreDColumn), dtBIL_006.OltreDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes the current cell, the new value and the column name to
                ' SetField. How an unchanged or out-of-range value is treated is decided inside
                ' SetField, not here.
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.OltreDColumn), Value, dtBIL_006.OltreDColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OltreD(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.OltreDColumn), dtBIL_006.OltreDColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Oltre5D reads Oltre5DColumn, not Oltre5D14Column. The same one-character care applies as
        ''' with the D14 pair above.
        ''' </summary>
        Public Property Oltre5D() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Oltre5DColumn), dtBIL_006.Oltre5DColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.Oltre5DColumn), Value, dtBIL_006.Oltre5DColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Oltre5D(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Oltre5DColumn), dtBIL_006.Oltre5DColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Text fields are read with GetFieldString, which takes no flag, so CommentoVarD and
        ''' IntroDAreaGeo have no bolNegative overload.
        ''' </summary>
        Public Property CommentoVarD() As String
            Get
                ' GetFieldString receives only the cell and the column name. Any handling of an
                ' empty or null cell therefore happens inside it, and callers cannot change it per
                ' read.
                Return GetFieldString(Me.Item(Me.dtBIL_006.CommentoVarDColumn), dtBIL_006.CommentoVarDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The same SetField helper serves both text and Long columns. Here it is called
                ' with Of String to match the property type.
                Me.SetField(Of String)(Me.Item(Me.dtBIL_006.CommentoVarDColumn), Value, dtBIL_006.CommentoVarDColumn.ColumnName)
            End Set
        End Property
        Public Property IntroDAreaGeo() As String
            Get
                ' Like CommentoVarD, IntroDAreaGeo passes its own column to both the indexer and
                ' ColumnName. The two text accessors share nothing but the row they live on.
                Return GetFieldString(Me.Item(Me.dtBIL_006.IntroDAreaGeoColumn), dtBIL_006.IntroDAreaGeoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me.Item(Me.dtBIL_006.IntroDAreaGeoColumn), Value, dtBIL_006.IntroDAreaGeoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Q_D1 to Q_D9 and Q_D3Geo follow the same pair pattern as the amounts above. A new amount
        ''' needs both the property and bridator bolNegative overload so callers can use either form.
        ''' </summary>
        Public Property Q_D1() As Long
            Get
                ' Reading Q_D1 and Q_D1(False) makes the same GetFieldlong call, so callers can
                ' switch between the two forms without changing the result.
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D1Column), dtBIL_006.Q_D1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.Q_D1Column), Value, dtBIL_006.Q_D1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' With bolNegative True, the only change from the plain getter is the last argument to
        ''' GetFieldlong. The cell and column name stay those of Q_D1Column.
        ''' </summary>
        Public ReadOnly Property Q_D1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D1Column), dtBIL_006.Q_D1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_D2() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D2Column), dtBIL_006.Q_D2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.Q_D2Column), Value, dtBIL_006.Q_D2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_D2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D2Column), dtBIL_006.Q_D2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q_D3Geo takes the third place in the Q_D accessors but reads and writes Q_D3GeoColumn.
        ''' Any reference to this value uses that column name.
        ''' </summary>
        Public Property Q_D3Geo() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D3GeoColumn), dtBIL_006.Q_D3GeoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.Q_D3GeoColumn), Value, dtBIL_006.Q_D3GeoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_D3Geo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D3GeoColumn), dtBIL_006.Q_D3GeoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_D4() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D4Column), dtBIL_006.Q_D4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing Q_D4 goes through SetField(Of Long). Reading it back through either Q_D4
                ' form goes through GetFieldlong, so a value written here may come back reshaped
                ' by how GetFieldlong treats the flag.
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.Q_D4Column), Value, dtBIL_006.Q_D4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_D4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D4Column), dtBIL_006.Q_D4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_D5() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D5Column), dtBIL_006.Q_D5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.Q_D5Column), Value, dtBIL_006.Q_D5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_D5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D5Column), dtBIL_006.Q_D5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_D6() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D6Column), dtBIL_006.Q_D6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter names Q_D6Column three times over the getter, overload and setter.
                ' Copying this block for a new column means replacing all of them, or the new
                ' accessor would touch Q_D6.
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.Q_D6Column), Value, dtBIL_006.Q_D6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_D6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D6Column), dtBIL_006.Q_D6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_D7() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D7Column), dtBIL_006.Q_D7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.Q_D7Column), Value, dtBIL_006.Q_D7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_D7(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload is read-only, so Q_D7(True) = value does not compile. Writes must
                ' use the parameterless Q_D7.
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D7Column), dtBIL_006.Q_D7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_D8() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D8Column), dtBIL_006.Q_D8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.Q_D8Column), Value, dtBIL_006.Q_D8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_D8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D8Column), dtBIL_006.Q_D8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Q_D9() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D9Column), dtBIL_006.Q_D9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_006.Q_D9Column), Value, dtBIL_006.Q_D9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_D9(ByVal bolNegative As Boolean) As Long
            Get
                ' Q_D9(True) differs from Q_D9 only in the flag passed to GetFieldlong. The cell
                ' and the column name are the same as in the plain getter and the setter.
                Return GetFieldlong(Me.Item(Me.dtBIL_006.Q_D9Column), dtBIL_006.Q_D9Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class

End Class
