' Exposes columns of a _BIL_088 row as typed String properties, one per column, grouped by line
' label B21 to B25 in a plain set (Rich, Comp and Erro prefixes) and a C set (RichC, CompC and
' ErroC prefixes). Each getter reads the row's current cell through its default indexer, using a
' column object taken from dtBIL_088, and passes that value and the column's name to the inherited
' GetFieldString. Each setter passes the same current cell value, the new value and the name to
' SetField. The row keeps no state of its own, so dtBIL_088 must refer to a live table before any
' property is touched, or the first member access on it fails with a NullReferenceException.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every accessor names its column twice: once as the indexer argument and once through
        ''' ColumnName. Both references must point at the same member, or the helper would get one
        ''' column's value labelled with another column's name.
        ''' </summary>
        Public Property Erro_B21() As String
            Get
                ' How an empty or database-null cell comes back to the caller is decided inside
                ' GetFieldString, not here.
                Return Me.GetFieldString(Me(dtBIL_088.Erro_B21Column), dtBIL_088.Erro_B21Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The cell's existing value is read before the write and handed to SetField along
                ' with Value. The assignment itself happens inside SetField, not through the
                ' indexer on this line.
                Me.SetField(Me(dtBIL_088.Erro_B21Column), Value, dtBIL_088.Erro_B21Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Requested value for line B22. Each statement line has three properties: Rich for the
        ''' requested value, Comp for the computed value and Erro for the error text, each bound to
        ''' bridator own column.
        ''' </summary>
        Public Property Rich_B22() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Rich_B22Column), dtBIL_088.Rich_B22Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.Rich_B22Column), Value, dtBIL_088.Rich_B22Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value is typed as String, so anything stored here travels as text. This row does no
        ''' parsing or formatting, and callers handle any conversion.
        ''' </summary>
        Public Property Comp_B22() As String
            Get
                ' Same pattern as the B22 request field, but read through Comp_B22Column.
                Return Me.GetFieldString(Me(dtBIL_088.Comp_B22Column), dtBIL_088.Comp_B22Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.Comp_B22Column), Value, dtBIL_088.Comp_B22Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Error text for line B22. Each property names a ...Column member of _BIL_088DataTable, so
        ''' a new field needs bridator column added to that table before bridator property will compile.
        ''' </summary>
        Public Property Erro_B22() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Erro_B22Column), dtBIL_088.Erro_B22Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.Erro_B22Column), Value, dtBIL_088.Erro_B22Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The B23 triple repeats B22 with only the column member changed. Copying a block for a
        ''' new line label means renaming all four dtBIL_088 references in each property, since a
        ''' missed one reads one column and writes another.
        ''' </summary>
        Public Property Rich_B23() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Rich_B23Column), dtBIL_088.Rich_B23Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.Rich_B23Column), Value, dtBIL_088.Rich_B23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter and setter both go through Comp_B23Column; nothing here derives this value
        ''' from Rich_B23.
        ''' </summary>
        Public Property Comp_B23() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_B23Column), dtBIL_088.Comp_B23Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.Comp_B23Column), Value, dtBIL_088.Comp_B23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Error text for B23 is stored like any other field, and the row does not clear it when
        ''' Rich_B23 or Comp_B23 change.
        ''' </summary>
        Public Property Erro_B23() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Erro_B23Column), dtBIL_088.Erro_B23Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.Erro_B23Column), Value, dtBIL_088.Erro_B23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The B24 triple follows the same read-through-helper, write-through-helper shape as B22
        ''' and B23.
        ''' </summary>
        Public Property Rich_B24() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Rich_B24Column), dtBIL_088.Rich_B24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.Rich_B24Column), Value, dtBIL_088.Rich_B24Column.ColumnName)
            End Set
        End Property

        Public Property Comp_B24() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_B24Column), dtBIL_088.Comp_B24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.Comp_B24Column), Value, dtBIL_088.Comp_B24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other Erro properties, an assignment here goes straight to SetField with no
        ''' check on the text.
        ''' </summary>
        Public Property Erro_B24() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Erro_B24Column), dtBIL_088.Erro_B24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.Erro_B24Column), Value, dtBIL_088.Erro_B24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B25 is the last label of the plain set; the C set that follows starts again at B21.
        ''' </summary>
        Public Property Rich_B25() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Rich_B25Column), dtBIL_088.Rich_B25Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.Rich_B25Column), Value, dtBIL_088.Rich_B25Column.ColumnName)
            End Set
        End Property

        Public Property Comp_B25() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_B25Column), dtBIL_088.Comp_B25Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.Comp_B25Column), Value, dtBIL_088.Comp_B25Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Erro_B25 closes the plain set, so every Erro property in this class maps to one
        ''' Erro...Column member of dtBIL_088.
        ''' </summary>
        Public Property Erro_B25() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Erro_B25Column), dtBIL_088.Erro_B25Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.Erro_B25Column), Value, dtBIL_088.Erro_B25Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A second set begins here, parallel to the plain properties but bound to separate
        ''' RichC...Column members. Code that fills both sets has to assign each property
        ''' explicitly.
        ''' </summary>
        Public Property RichC_B21() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.RichC_B21Column), dtBIL_088.RichC_B21Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.RichC_B21Column), Value, dtBIL_088.RichC_B21Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompC_B21 uses CompC_B21Column throughout; it shares no column reference with Comp_B21.
        ''' </summary>
        Public Property CompC_B21() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.CompC_B21Column), dtBIL_088.CompC_B21Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.CompC_B21Column), Value, dtBIL_088.CompC_B21Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ErroC_B21 has the same get/set shape as Erro_B21 but reads and writes ErroC_B21Column.
        ''' </summary>
        Public Property ErroC_B21() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.ErroC_B21Column), dtBIL_088.ErroC_B21Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.ErroC_B21Column), Value, dtBIL_088.ErroC_B21Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The C set keeps the same Rich, Comp, Erro order per label as the plain set, which keeps
        ''' paired properties easy to compare when editing.
        ''' </summary>
        Public Property RichC_B22() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.RichC_B22Column), dtBIL_088.RichC_B22Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.RichC_B22Column), Value, dtBIL_088.RichC_B22Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B22() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.CompC_B22Column), dtBIL_088.CompC_B22Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.CompC_B22Column), Value, dtBIL_088.CompC_B22Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' When renaming or adding columns in the table, check this block and Erro_B22 together,
        ''' since their names differ by a single letter.
        ''' </summary>
        Public Property ErroC_B22() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.ErroC_B22Column), dtBIL_088.ErroC_B22Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.ErroC_B22Column), Value, dtBIL_088.ErroC_B22Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichC_B23 starts the B23 triple of the C set.
        ''' </summary>
        Public Property RichC_B23() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.RichC_B23Column), dtBIL_088.RichC_B23Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.RichC_B23Column), Value, dtBIL_088.RichC_B23Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B23() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.CompC_B23Column), dtBIL_088.CompC_B23Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.CompC_B23Column), Value, dtBIL_088.CompC_B23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ErroC_B23 reads and writes through ErroC_B23Column, so its text stays apart from
        ''' Erro_B23.
        ''' </summary>
        Public Property ErroC_B23() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.ErroC_B23Column), dtBIL_088.ErroC_B23Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.ErroC_B23Column), Value, dtBIL_088.ErroC_B23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichC_B24 starts the B24 triple of the C set, with the same helper calls as its plain
        ''' counterpart.
        ''' </summary>
        Public Property RichC_B24() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.RichC_B24Column), dtBIL_088.RichC_B24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.RichC_B24Column), Value, dtBIL_088.RichC_B24Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B24() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.CompC_B24Column), dtBIL_088.CompC_B24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.CompC_B24Column), Value, dtBIL_088.CompC_B24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ErroC_B24 has the same get/set shape as ErroC_B23, bound to ErroC_B24Column.
        ''' </summary>
        Public Property ErroC_B24() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.ErroC_B24Column), dtBIL_088.ErroC_B24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.ErroC_B24Column), Value, dtBIL_088.ErroC_B24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichC_B25 starts the last label of the C set shown in this class.
        ''' </summary>
        Public Property RichC_B25() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.RichC_B25Column), dtBIL_088.RichC_B25Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.RichC_B25Column), Value, dtBIL_088.RichC_B25Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompC_B25 is the final property in this partial class. Any member added after it needs a
        ''' matching column member on dtBIL_088 first.
        ''' </summary>
        Public Property CompC_B25() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.CompC_B25Column), dtBIL_088.CompC_B25Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtBIL_088.CompC_B25Column), Value, dtBIL_088.CompC_B25Column.ColumnName)
            End Set
        End Property

    End Class

End Class
