' Extends the partial dataset class with a nested typed row, _760_100Row, whose Short properties
' each read and write one column exposed by dt760_100. Each getter takes the row's current cell
' value through the DataRow indexer and passes it to GetFieldShort together with the column's
' name, then returns what that base method gives back. Each setter passes the current cell value,
' the new Value and the column name to SetField. Any conversion or null handling therefore happens
' in those DataRowBase methods, not here. The properties share no state beyond the row itself, and
' the class requires no particular order of calls.
Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The Short type sets the range. Callers holding an Integer count must narrow it; with
        ''' Option Strict off, a value outside -32768 to 32767 raises OverflowException at that
        ''' conversion, before SetField ever runs.
        ''' </summary>
        Public Property NumM_NR_SezII() As Short
            Get
                ' Item(column) returns the stored object, which for a DataRow is DBNull.Value when
                ' the cell holds no value. The column name goes alongside because the raw object
                ' carries no name of its own.
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NR_SezIIColumn), dt760_100.NumM_NR_SezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The setter reads the cell's current value and passes it to SetField together
                ' with the new value and the column name. Bridator getter/setter pair must name the
                ' same column: a mismatch would read one cell and write another with no compile
                ' error.
                Me.SetField(Me.Item(dt760_100.NumM_NR_SezIIColumn), Value, dt760_100.NumM_NR_SezIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other NX properties, this one has no section suffix and maps to bridator own
        ''' column, NumM_NXColumn. It is separate from NumM_NX_SezI through NumM_NX_SezXIV.
        ''' </summary>
        Public Property NumM_NX() As Short
            Get
                ' Reading NumM_NX does not sum or combine the NumM_NX_Sez values; it returns only
                ' the NumM_NXColumn cell. Whatever sets these columns has to keep the total and
                ' the sections in agreement.
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NXColumn), dt760_100.NumM_NXColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Setting NumM_NX passes only this column to SetField; none of the section
                ' properties below are derived from it.
                Me.SetField(Me.Item(dt760_100.NumM_NXColumn), Value, dt760_100.NumM_NXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The NX section accessors repeat one shape. When adding or renaming one, the column
        ''' object passed to Item and the one whose ColumnName is passed must be the same, in both
        ''' Get and Set.
        ''' </summary>
        Public Property NumM_NX_SezI() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezIColumn), dt760_100.NumM_NX_SezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Example: NumM_NX_SezI = 3 reads the current NumM_NX_SezI cell, then calls
                ' SetField with that old value, 3, and the column's name.
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezIColumn), Value, dt760_100.NumM_NX_SezIColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_NX_SezII() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezIIColumn), dt760_100.NumM_NX_SezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezIIColumn), Value, dt760_100.NumM_NX_SezIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_NX_SezIII() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezIIIColumn), dt760_100.NumM_NX_SezIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezIIIColumn), Value, dt760_100.NumM_NX_SezIIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_NX_SezIV() As Short
            Get
                ' Each accessor goes through the column object rather than a string index. A
                ' misspelled column member therefore fails at compile time, while a wrong but
                ' existing column compiles silently.
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezIVColumn), dt760_100.NumM_NX_SezIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezIVColumn), Value, dt760_100.NumM_NX_SezIVColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_NX_SezV() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezVColumn), dt760_100.NumM_NX_SezVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezVColumn), Value, dt760_100.NumM_NX_SezVColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_NX_SezVI() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezVIColumn), dt760_100.NumM_NX_SezVIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezVIColumn), Value, dt760_100.NumM_NX_SezVIColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_NX_SezVII() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezVIIColumn), dt760_100.NumM_NX_SezVIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezVIIColumn), Value, dt760_100.NumM_NX_SezVIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_NX_SezVIII() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezVIIIColumn), dt760_100.NumM_NX_SezVIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezVIIIColumn), Value, dt760_100.NumM_NX_SezVIIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' SezIX is followed by XA and XB rather than a plain SezX, so code that builds property
        ''' names from Roman numerals in sequence will find no NumM_NX_SezX.
        ''' </summary>
        Public Property NumM_NX_SezIX() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezIXColumn), dt760_100.NumM_NX_SezIXColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezIXColumn), Value, dt760_100.NumM_NX_SezIXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Section X is split into two columns, XA and XB, each with bridator own accessor. A count for
        ''' section X has to be stored in one of them.
        ''' </summary>
        Public Property NumM_NX_SezXA() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezXAColumn), dt760_100.NumM_NX_SezXAColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezXAColumn), Value, dt760_100.NumM_NX_SezXAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The XB getter never reads the XA column, and no code here reconciles the two. Each
        ''' returns only what its own cell holds.
        ''' </summary>
        Public Property NumM_NX_SezXB() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezXBColumn), dt760_100.NumM_NX_SezXBColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Writing XB passes only the XB column to SetField; the XA cell is not part of
                ' this call.
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezXBColumn), Value, dt760_100.NumM_NX_SezXBColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_NX_SezXI() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezXIColumn), dt760_100.NumM_NX_SezXIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezXIColumn), Value, dt760_100.NumM_NX_SezXIColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_NX_SezXII() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezXIIColumn), dt760_100.NumM_NX_SezXIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezXIIColumn), Value, dt760_100.NumM_NX_SezXIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_NX_SezXIII() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezXIIIColumn), dt760_100.NumM_NX_SezXIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezXIIIColumn), Value, dt760_100.NumM_NX_SezXIIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_NX_SezXIV() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_NX_SezXIVColumn), dt760_100.NumM_NX_SezXIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_NX_SezXIVColumn), Value, dt760_100.NumM_NX_SezXIVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The ME group has section I, lettered subsections IA, IB and IC, and section II. Each
        ''' lettered one is a separate column, and NumM_ME_SezI reads none of them.
        ''' </summary>
        Public Property NumM_ME_SezI() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_ME_SezIColumn), dt760_100.NumM_ME_SezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_ME_SezIColumn), Value, dt760_100.NumM_ME_SezIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumM_ME_SezIA has no underscore before its letter, unlike NumM_MR_SezI_A below. The
        ''' property name has to match the column member on dt760_100 exactly, since each accessor
        ''' names its column after itself.
        ''' </summary>
        Public Property NumM_ME_SezIA() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_ME_SezIAColumn), dt760_100.NumM_ME_SezIAColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_ME_SezIAColumn), Value, dt760_100.NumM_ME_SezIAColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_ME_SezIB() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_ME_SezIBColumn), dt760_100.NumM_ME_SezIBColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_ME_SezIBColumn), Value, dt760_100.NumM_ME_SezIBColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_ME_SezIC() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_ME_SezICColumn), dt760_100.NumM_ME_SezICColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_ME_SezICColumn), Value, dt760_100.NumM_ME_SezICColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_ME_SezII() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_ME_SezIIColumn), dt760_100.NumM_ME_SezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_ME_SezIIColumn), Value, dt760_100.NumM_ME_SezIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_MF_SezI() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_MF_SezIColumn), dt760_100.NumM_MF_SezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_MF_SezIColumn), Value, dt760_100.NumM_MF_SezIColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_MR_SezI_A() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_MR_SezI_AColumn), dt760_100.NumM_MR_SezI_AColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_MR_SezI_AColumn), Value, dt760_100.NumM_MR_SezI_AColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_MR_SezI_B() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_MR_SezI_BColumn), dt760_100.NumM_MR_SezI_BColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_MR_SezI_BColumn), Value, dt760_100.NumM_MR_SezI_BColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumM_MR_SezII and NumM_NR_SezII at the top of the class differ by one letter but map to
        ''' different columns, so swapping them compiles and silently reads the wrong cell.
        ''' </summary>
        Public Property NumM_MR_SezII() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_MR_SezIIColumn), dt760_100.NumM_MR_SezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_MR_SezIIColumn), Value, dt760_100.NumM_MR_SezIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The MX accessors start at section II. Any new MX section follows the same Get/Set
        ''' pattern with bridator own column.
        ''' </summary>
        Public Property NumM_MX_SezII() As Short
            Get
                ' Example: reading NumM_MX_SezII passes the raw NumM_MX_SezII cell and its name to
                ' GetFieldShort and returns the Short it produces, with no further checks here.
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_MX_SezIIColumn), dt760_100.NumM_MX_SezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt760_100.NumM_MX_SezIIColumn), Value, dt760_100.NumM_MX_SezIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumM_MX_SezIII is the last accessor of the row class. GetFieldShort's result is returned
        ''' unchanged, so whatever it yields for an empty cell reaches callers as is.
        ''' </summary>
        Public Property NumM_MX_SezIII() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_100.NumM_MX_SezIIIColumn), dt760_100.NumM_MX_SezIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' As with every setter here, the old value is read before the write. Item must
                ' therefore be readable on this row when the property is set.
                Me.SetField(Me.Item(dt760_100.NumM_MX_SezIIIColumn), Value, dt760_100.NumM_MX_SezIIIColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
