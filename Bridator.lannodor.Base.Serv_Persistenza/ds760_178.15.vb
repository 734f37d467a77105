' Exposes each column of a ds760_178 row as a typed property, so callers read and write fields by
' name instead of using the DataRow indexer directly. Every getter reads the stored value with
' Me(column) and passes it, with the column's name, to GetFieldlong or GetFieldString from the
' inherited row base. Every setter passes the current stored value, the new value and the same
' name to SetField. Each Long column gets two properties: a read/write one that always passes
' False as GetFieldlong's last argument, and a read-only overload that lets the caller choose that
' flag.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_178
    Inherits DataSetBase

#Region " _760_178Row "
    Partial Public Class _760_178Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write form of the column. Its getter fixes the flag to False, so reading
        ''' S84EccPregr returns exactly what S84EccPregr(False) returns.
        ''' </summary>
        Public Property S84EccPregr() As Long
            Get
                ' Me(column) pulls the raw stored object through the DataRow indexer, and the
                ' column name is passed alongside it. The conversion to Long is done by
                ' GetFieldlong, not here.
                Return Me.GetFieldlong(Me(dt760_178.S84EccPregrColumn), dt760_178.S84EccPregrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current stored object goes in first, then the new Long, then the column
                ' name. How the field actually changes is decided inside SetField, not by a direct
                ' indexer assignment here.
                Me.SetField(Me(dt760_178.S84EccPregrColumn), Value, dt760_178.S84EccPregrColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB overloads the property by parameter list. This version has no setter, so assignments
        ''' must go through the parameterless S84EccPregr.
        ''' </summary>
        Public ReadOnly Property S84EccPregr(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged as GetFieldlong's third argument, and this
                ' overload adds no logic of its own.
                Return Me.GetFieldlong(Me(dt760_178.S84EccPregrColumn), dt760_178.S84EccPregrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same getter, setter and overload shape as S84EccPregr, bound to the S84RendTot column.
        ''' All three parts must name the same column object. Otherwise a property would read one
        ''' field and write another.
        ''' </summary>
        Public Property S84RendTot() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S84RendTotColumn), dt760_178.S84RendTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S84RendTotColumn), Value, dt760_178.S84RendTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S84RendTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S84RendTotColumn), dt760_178.S84RendTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S84Ecc, S84EccPregr and S84EccRip are distinct columns. Each setter writes only its own
        ''' column, so assigning S84Ecc leaves the other two unchanged.
        ''' </summary>
        Public Property S84Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S84EccColumn), dt760_178.S84EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S84EccColumn), Value, dt760_178.S84EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S84Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S84EccColumn), dt760_178.S84EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern again, for the S84EccRip column. Its overload below forwards bolNegative
        ''' just as the others do.
        ''' </summary>
        Public Property S84EccRip() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S84EccRipColumn), dt760_178.S84EccRipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S84EccRipColumn), Value, dt760_178.S84EccRipColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S84EccRip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S84EccRipColumn), dt760_178.S84EccRipColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the only text column in the row. GetFieldString takes no flag, which is why this
        ''' property has no read-only overload beside it.
        ''' </summary>
        Public Property S84CodEst() As String
            Get
                Return Me.GetFieldString(Me(dt760_178.S84CodEstColumn), dt760_178.S84CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No check for Nothing or an empty string is made here; the value goes to SetField
                ' as given.
                Me.SetField(Me(dt760_178.S84CodEstColumn), Value, dt760_178.S84CodEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Starts the S85 group, with the same getter, setter and bolNegative overload as the S84
        ''' Long columns.
        ''' </summary>
        Public Property S85EccPre() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S85EccPreColumn), dt760_178.S85EccPreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S85EccPreColumn), Value, dt760_178.S85EccPreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S85EccPre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S85EccPreColumn), dt760_178.S85EccPreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Lower-case c2 with no matching c1 property in this row, so it does not belong to the
        ''' C1/C2 pairs that follow.
        ''' </summary>
        Public Property S85c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S85c2Column), dt760_178.S85c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S85c2Column), Value, dt760_178.S85c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S85c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S85c2Column), dt760_178.S85c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This property and S85c2 are separate columns, each with bridator own setter. A total is not
        ''' derived here from the other values.
        ''' </summary>
        Public Property S85() As Long
            Get
                ' Reads only the S85 column; nothing in this getter looks at S85c2 or S85EccPre.
                Return Me.GetFieldlong(Me(dt760_178.S85Column), dt760_178.S85Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S85Column), Value, dt760_178.S85Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S85(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S85Column), dt760_178.S85Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From here on, the columns come in C1 and C2 pairs. Each suffix is read and written
        ''' through bridator own column property, and each follows the same getter, setter and overload
        ''' pattern.
        ''' </summary>
        Public Property S86CR_AmmCompC1() As Long
            Get
                ' Worked example of the pairing: assigning 100 to S86CR_AmmCompC1 writes only
                ' S86CR_AmmCompC1Column. S86CR_AmmCompC2 then still returns whatever its own
                ' column held before.
                Return Me.GetFieldlong(Me(dt760_178.S86CR_AmmCompC1Column), dt760_178.S86CR_AmmCompC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S86CR_AmmCompC1Column), Value, dt760_178.S86CR_AmmCompC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S86CR_AmmCompC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S86CR_AmmCompC1Column), dt760_178.S86CR_AmmCompC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C2 half of the S86 pair, reading and writing S86CR_AmmCompC2Column only.
        ''' </summary>
        Public Property S86CR_AmmCompC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S86CR_AmmCompC2Column), dt760_178.S86CR_AmmCompC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S86CR_AmmCompC2Column), Value, dt760_178.S86CR_AmmCompC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S86CR_AmmCompC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S86CR_AmmCompC2Column), dt760_178.S86CR_AmmCompC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C1 half of the S87 pair. As with every Long property here, reading without an argument
        ''' equals calling the overload with False.
        ''' </summary>
        Public Property S87CR_PerditeC1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S87CR_PerditeC1Column), dt760_178.S87CR_PerditeC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S87CR_PerditeC1Column), Value, dt760_178.S87CR_PerditeC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S87CR_PerditeC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S87CR_PerditeC1Column), dt760_178.S87CR_PerditeC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C2 half of the S87 pair, independent of S87CR_PerditeC1.
        ''' </summary>
        Public Property S87CR_PerditeC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S87CR_PerditeC2Column), dt760_178.S87CR_PerditeC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S87CR_PerditeC2Column), Value, dt760_178.S87CR_PerditeC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S87CR_PerditeC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S87CR_PerditeC2Column), dt760_178.S87CR_PerditeC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike bridator neighbours, this field has only a C2 column in this row. Code that loops over
        ''' C1 and C2 pairs must treat it separately.
        ''' </summary>
        Public Property S88CR_DifferC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S88CR_DifferC2Column), dt760_178.S88CR_DifferC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S88CR_DifferC2Column), Value, dt760_178.S88CR_DifferC2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload works like those of the paired columns, passing bolNegative through for the
        ''' single C2 column.
        ''' </summary>
        Public ReadOnly Property S88CR_DifferC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S88CR_DifferC2Column), dt760_178.S88CR_DifferC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C1 half of the S89 pair; the numbering resumes the C1/C2 layout after the lone S88
        ''' column.
        ''' </summary>
        Public Property S89CR_SvalC1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S89CR_SvalC1Column), dt760_178.S89CR_SvalC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S89CR_SvalC1Column), Value, dt760_178.S89CR_SvalC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S89CR_SvalC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S89CR_SvalC1Column), dt760_178.S89CR_SvalC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C2 half of the S89 pair, bound to S89CR_SvalC2Column in getter, setter and overload
        ''' alike.
        ''' </summary>
        Public Property S89CR_SvalC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S89CR_SvalC2Column), dt760_178.S89CR_SvalC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S89CR_SvalC2Column), Value, dt760_178.S89CR_SvalC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S89CR_SvalC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S89CR_SvalC2Column), dt760_178.S89CR_SvalC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C1 half of the S90 pair. Its setter writes only S90CR_RisFinC1Column.
        ''' </summary>
        Public Property S90CR_RisFinC1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S90CR_RisFinC1Column), dt760_178.S90CR_RisFinC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S90CR_RisFinC1Column), Value, dt760_178.S90CR_RisFinC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S90CR_RisFinC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S90CR_RisFinC1Column), dt760_178.S90CR_RisFinC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C2 half of the S90 pair, separate from S90CR_RisFinC1.
        ''' </summary>
        Public Property S90CR_RisFinC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S90CR_RisFinC2Column), dt760_178.S90CR_RisFinC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S90CR_RisFinC2Column), Value, dt760_178.S90CR_RisFinC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S90CR_RisFinC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S90CR_RisFinC2Column), dt760_178.S90CR_RisFinC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C1 half of the S91 pair, the last pair in the row.
        ''' </summary>
        Public Property S91CR_ValoreC1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S91CR_ValoreC1Column), dt760_178.S91CR_ValoreC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S91CR_ValoreC1Column), Value, dt760_178.S91CR_ValoreC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S91CR_ValoreC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S91CR_ValoreC1Column), dt760_178.S91CR_ValoreC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C2 half of the S91 pair. Its read/write form passes False, and the overload below passes
        ''' the caller's flag.
        ''' </summary>
        Public Property S91CR_ValoreC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S91CR_ValoreC2Column), dt760_178.S91CR_ValoreC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_178.S91CR_ValoreC2Column), Value, dt760_178.S91CR_ValoreC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S91CR_ValoreC2(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every overload in this row, it has no setter. Writing S91CR_ValoreC2 always
                ' goes through the parameterless property above.
                Return Me.GetFieldlong(Me(dt760_178.S91CR_ValoreC2Column), dt760_178.S91CR_ValoreC2Column.ColumnName, bolNegative)
            End Get
        End Property
      
    End Class
#End Region

End Class
