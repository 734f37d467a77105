' Gives the _760_100Row row type of the dsAnagrafica760 data set typed Short properties, one per
' column held by dt760_100. Each getter reads its cell through the DataRow indexer and passes the
' raw value and the column's name to GetFieldShort, which produces the Short it returns. Each
' setter passes the current cell value, the new Short and the column name to SetField, so reads
' and writes both go through the DataRowBase helpers. The properties share no state beyond the row
' itself and can be used in any order.
Imports Bridator.Framework.Base

Partial Public Class dsAnagrafica760
    Inherits Serv_DefBase.DataSetBase

    Partial Public Class _760_100Row
        Inherits Serv_DefBase.DataRowBase

        ''' <summary>
        ''' NumS_F is the model for every accessor below: the column object comes from dt760_100,
        ''' and only the helper methods see the cell value and the column name.
        ''' </summary>
        Public Property NumS_F() As Short
            Get
                ' Me(column) is the DataRow indexer and returns an Object, so turning the cell
                ' content into a Short is left entirely to GetFieldShort. The column name is only
                ' passed through as an argument.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_FColumn), Me.dt760_100.NumS_FColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The setter does not assign the indexer itself. It reads the current cell first
                ' and passes it ahead of the new value, so any change to the row happens inside
                ' SetField, which receives both the old and the new value.
                Me.SetField(Me(Me.dt760_100.NumS_FColumn), Value, Me.dt760_100.NumS_FColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This accessor follows the same pattern as NumS_F. Each property names bridator column in four
        ''' places: the getter's cell, the getter's name, the setter's cell and the setter's name.
        ''' When adding or copying a property, all four must point at the same column. Otherwise the
        ''' getter would read one cell while passing another column's name, or the setter would
        ''' compare against the wrong stored value.
        ''' </summary>
        Public Property NumS_A() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_AColumn), Me.dt760_100.NumS_AColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_AColumn), Value, Me.dt760_100.NumS_AColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_B() As Short
            Get
                ' The DataRow indexer accepts a DataColumn only if it belongs to this row's table.
                ' On a row in the Deleted state, reading the current value raises
                ' DeletedRowInaccessibleException, so this getter cannot be used there.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_BColumn), Me.dt760_100.NumS_BColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This setter also reads the current cell before calling SetField. Assigning
                ' NumS_B on a deleted row therefore fails on that read, before SetField runs.
                Me.SetField(Me(Me.dt760_100.NumS_BColumn), Value, Me.dt760_100.NumS_BColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_H, NumS_H1 and NumS_H2 each use their own column. The shared prefix links nothing
        ''' in code, so setting one leaves the other two as they were.
        ''' </summary>
        Public Property NumS_H() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_HColumn), Me.dt760_100.NumS_HColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is declared Short, so only -32768 to 32767 reaches SetField. A wider
                ' number such as 40000 has to be narrowed by the caller before it gets here.
                Me.SetField(Me(Me.dt760_100.NumS_HColumn), Value, Me.dt760_100.NumS_HColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_H1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_H1Column), Me.dt760_100.NumS_H1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_H1Column), Value, Me.dt760_100.NumS_H1Column.ColumnName)
            End Set
        End Property

        Public Property NumS_H2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_H2Column), Me.dt760_100.NumS_H2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_H2Column), Value, Me.dt760_100.NumS_H2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The L accessors (NumS_L, NumS_L1, NumS_L2, NumS_L4) repeat the same read and write
        ''' pattern, each against its own column of dt760_100.
        ''' </summary>
        Public Property NumS_L() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_LColumn), Me.dt760_100.NumS_LColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_LColumn), Value, Me.dt760_100.NumS_LColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_L1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_L1Column), Me.dt760_100.NumS_L1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_L1Column), Value, Me.dt760_100.NumS_L1Column.ColumnName)
            End Set
        End Property

        Public Property NumS_L2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_L2Column), Me.dt760_100.NumS_L2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_L2Column), Value, Me.dt760_100.NumS_L2Column.ColumnName)
            End Set
        End Property

        Public Property NumS_L4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_L4Column), Me.dt760_100.NumS_L4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_L4Column), Value, Me.dt760_100.NumS_L4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_T, NumS_T3, NumS_T7 and NumS_T8 are separate columns read and written one at a
        ''' time. A caller updating several of them makes one SetField call per property.
        ''' </summary>
        Public Property NumS_T() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_TColumn), Me.dt760_100.NumS_TColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_TColumn), Value, Me.dt760_100.NumS_TColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_T3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_T3Column), Me.dt760_100.NumS_T3Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_T3Column), Value, Me.dt760_100.NumS_T3Column.ColumnName)
            End Set
        End Property

        Public Property NumS_T7() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_T7Column), Me.dt760_100.NumS_T7Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_T7Column), Value, Me.dt760_100.NumS_T7Column.ColumnName)
            End Set
        End Property

        Public Property NumS_T8() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_T8Column), Me.dt760_100.NumS_T8Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_T8Column), Value, Me.dt760_100.NumS_T8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_S uses the column named by NumS_SColumn, and its numbered S accessors further down
        ''' each use a column of their own. Setting NumS_S does not touch any of them.
        ''' </summary>
        Public Property NumS_S() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_SColumn), Me.dt760_100.NumS_SColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_SColumn), Value, Me.dt760_100.NumS_SColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_CFC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_CFCColumn), Me.dt760_100.NumS_CFCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_CFCColumn), Value, Me.dt760_100.NumS_CFCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_Energia, NumS_SocAgr, NumS_Coll and NumS_Abruzzo follow the same pattern. Their
        ''' getter and setter reach the cell only through GetFieldShort and SetField, never through
        ''' a direct cell assignment.
        ''' </summary>
        Public Property NumS_Energia() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_EnergiaColumn), Me.dt760_100.NumS_EnergiaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_EnergiaColumn), Value, Me.dt760_100.NumS_EnergiaColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_SocAgr() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_SocAgrColumn), Me.dt760_100.NumS_SocAgrColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_SocAgrColumn), Value, Me.dt760_100.NumS_SocAgrColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_Coll() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_CollColumn), Me.dt760_100.NumS_CollColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_CollColumn), Value, Me.dt760_100.NumS_CollColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_Abruzzo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_AbruzzoColumn), Me.dt760_100.NumS_AbruzzoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_AbruzzoColumn), Value, Me.dt760_100.NumS_AbruzzoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_S108 through NumS_S111 are four consecutive accessors, each bound to the column
        ''' whose name matches it. Renaming one means changing all four column references inside it
        ''' together.
        ''' </summary>
        Public Property NumS_S108() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S108Column), Me.dt760_100.NumS_S108Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_S108Column), Value, Me.dt760_100.NumS_S108Column.ColumnName)
            End Set
        End Property

        Public Property NumS_S109() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S109Column), Me.dt760_100.NumS_S109Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_S109Column), Value, Me.dt760_100.NumS_S109Column.ColumnName)
            End Set
        End Property

        Public Property NumS_S110() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S110Column), Me.dt760_100.NumS_S110Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_S110Column), Value, Me.dt760_100.NumS_S110Column.ColumnName)
            End Set
        End Property

        Public Property NumS_S111() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S111Column), Me.dt760_100.NumS_S111Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_S111Column), Value, Me.dt760_100.NumS_S111Column.ColumnName)
            End Set
        End Property

        Public Property NumS_S113() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S113Column), Me.dt760_100.NumS_S113Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_S113Column), Value, Me.dt760_100.NumS_S113Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_S113F uses the column named by NumS_S113FColumn. The accessors after it,
        ''' NumS_S113FAgg and NumS_S113CN, start from the same NumS_S113 prefix but reference
        ''' different column properties.
        ''' </summary>
        Public Property NumS_S113F() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S113FColumn), Me.dt760_100.NumS_S113FColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_S113FColumn), Value, Me.dt760_100.NumS_S113FColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_S113FAgg, like NumS_S113F and NumS_S113CN, is an independent column with bridator own
        ''' getter and setter. Changing one of them never updates the others through these
        ''' accessors.
        ''' </summary>
        Public Property NumS_S113FAgg() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S113FAggColumn), Me.dt760_100.NumS_S113FAggColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_S113FAggColumn), Value, Me.dt760_100.NumS_S113FAggColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_S113CN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S113CNColumn), Me.dt760_100.NumS_S113CNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_S113CNColumn), Value, Me.dt760_100.NumS_S113CNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_S150 is the last accessor of the row class. Like the others, a read passes the
        ''' current cell and the column name to GetFieldShort, and a write passes the current cell,
        ''' the new Short and the name to SetField.
        ''' </summary>
        Public Property NumS_S150() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S150Column), Me.dt760_100.NumS_S150Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The current cell is read once here to pass to SetField. If that read fails, for
                ' example on a deleted row, SetField is never called and the row keeps its value.
                Me.SetField(Me(Me.dt760_100.NumS_S150Column), Value, Me.dt760_100.NumS_S150Column.ColumnName)
            End Set
        End Property

    End Class
End Class
