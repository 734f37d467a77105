' Gives one row type of a typed data set strongly typed access to its columns. Seventeen columns
' are read and written as Long, and one (FlagN15) as Short. Each getter reads the current cell
' through the row's default indexer, using the column object that dt760_027 exposes. It then hands
' the cell and the column's name to GetFieldlong or GetFieldShort. Each setter hands the current
' cell, the new value and the name to SetField. The row keeps no state of its own beyond its
' cells, and Option Strict Off lets callers assign wider numeric types, which are narrowed
' implicitly at run time.
Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
	Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class _760_027Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Properties"
        ''' <summary>
        ''' Read-write form of the N6Rid_Ires column. It always passes False as the third argument
        ''' to GetFieldlong, so N6Rid_Ires and N6Rid_Ires(False) return the same value.
        ''' </summary>
        Public Property N6Rid_Ires() As Long
            Get
                ' The column object and bridator ColumnName both come from the table, with no string
                ' literal. Renaming a column in the table therefore changes what is passed here
                ' without touching this row.
                Return Me.GetFieldlong(Me(Me.dt760_027.N6Rid_IresColumn), Me.dt760_027.N6Rid_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the cell's current value as well as the new one and the column
                ' name. This setter does no comparison, range check or validation of its own, so
                ' any such behaviour lives in SetField.
                Me.SetField(Me(Me.dt760_027.N6Rid_IresColumn), Value, Me.dt760_027.N6Rid_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload whenever an argument is supplied. It has no setter, so a
        ''' statement like N6Rid_Ires(True) = x is rejected, and writes must go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property N6Rid_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag reaches GetFieldlong unchanged. This form reads the same cell
                ' as the parameterless one and differs only in that argument.
                Return Me.GetFieldlong(Me(Me.dt760_027.N6Rid_IresColumn), Me.dt760_027.N6Rid_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N7 and N8 repeat the N6 pattern exactly. A new column of this kind needs both the
        ''' read-write and the read-only flagged property, plus a matching ...Column member on
        ''' dt760_027.
        ''' </summary>
        Public Property N7Rid_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N7Rid_IresColumn), Me.dt760_027.N7Rid_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is typed Long, so the property signature accepts any 64-bit integer.
                ' Whether the stored cell can hold it depends on the column's own DataType in the
                ' table.
                Me.SetField(Me(Me.dt760_027.N7Rid_IresColumn), Value, Me.dt760_027.N7Rid_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7Rid_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N7Rid_IresColumn), Me.dt760_027.N7Rid_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N8Rid_Ires() As Long
            Get
                ' The indexer and GetFieldlong both use N8Rid_IresColumn. If one of them pointed
                ' at a different column, the value read and the name reported would disagree.
                Return Me.GetFieldlong(Me(Me.dt760_027.N8Rid_IresColumn), Me.dt760_027.N8Rid_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N8Rid_IresColumn), Value, Me.dt760_027.N8Rid_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N8Rid_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N8Rid_IresColumn), Me.dt760_027.N8Rid_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writing this property changes only its own cell. N25AltriCrediti_Ires and every other
        ''' column keep their values, since no property here reads or writes more than one column.
        ''' </summary>
        Public Property N25DiCuiAbruzzo_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DiCuiAbruzzo_IresColumn), Me.dt760_027.N25DiCuiAbruzzo_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N25DiCuiAbruzzo_IresColumn), Value, Me.dt760_027.N25DiCuiAbruzzo_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N25DiCuiAbruzzo_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25DiCuiAbruzzo_IresColumn), Me.dt760_027.N25DiCuiAbruzzo_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N24_IresDaCE26 and N24_IresAltri are two independent columns. Nothing in this row adds
        ''' them together or keeps them in step.
        ''' </summary>
        Public Property N24_IresDaCE26() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24_IresDaCE26Column), Me.dt760_027.N24_IresDaCE26Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N24_IresDaCE26Column), Value, Me.dt760_027.N24_IresDaCE26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N24_IresDaCE26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24_IresDaCE26Column), Me.dt760_027.N24_IresDaCE26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N24_IresAltri() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24_IresAltriColumn), Me.dt760_027.N24_IresAltriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with every setter here, assigning a value does not go through the bolNegative
                ' overload. That flag only affects reads.
                Me.SetField(Me(Me.dt760_027.N24_IresAltriColumn), Value, Me.dt760_027.N24_IresAltriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N24_IresAltri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N24_IresAltriColumn), Me.dt760_027.N24_IresAltriColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N14Fondi_Ires and N14ImpEst_Ires are likewise separate cells with identical accessors.
        ''' They differ only in the column object taken from dt760_027.
        ''' </summary>
        Public Property N14Fondi_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14Fondi_IresColumn), Me.dt760_027.N14Fondi_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N14Fondi_IresColumn), Value, Me.dt760_027.N14Fondi_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14Fondi_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14Fondi_IresColumn), Me.dt760_027.N14Fondi_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N14ImpEst_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14ImpEst_IresColumn), Me.dt760_027.N14ImpEst_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N14ImpEst_IresColumn), Value, Me.dt760_027.N14ImpEst_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N14ImpEst_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14ImpEst_IresColumn), Me.dt760_027.N14ImpEst_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read-write and flagged-read pair as the other Long columns. The column name sent to
        ''' GetFieldlong and SetField comes from N25AltriCrediti_IresColumn.ColumnName at each call.
        ''' </summary>
        Public Property N25AltriCrediti_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25AltriCrediti_IresColumn), Me.dt760_027.N25AltriCrediti_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.N25AltriCrediti_IresColumn), Value, Me.dt760_027.N25AltriCrediti_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N25AltriCrediti_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N25AltriCrediti_IresColumn), Me.dt760_027.N25AltriCrediti_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62ImpEst_Ires is one of the fields the Q62Totale_Ires note refers to. Its setter writes
        ''' this cell alone.
        ''' </summary>
        Public Property Q62ImpEst_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ImpEst_IresColumn), Me.dt760_027.Q62ImpEst_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.Q62ImpEst_IresColumn), Value, Me.dt760_027.Q62ImpEst_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ImpEst_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62ImpEst_IresColumn), Me.dt760_027.Q62ImpEst_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The total is stored like any other column. Bridator setter does not recompute it from
        ''' Q62ImpEst_Ires or any other field, and setting those fields does not update it. Whoever
        ''' writes the parts must also write this value.
        ''' </summary>
        Public Property Q62Totale_Ires() As Long
            Get
                ' For example, if Q62ImpEst_Ires is set to 500 and Q62Totale_Ires is never
                ' written, this getter does not return 500 or anything derived from it. It returns
                ' what the total's own cell holds.
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Totale_IresColumn), Me.dt760_027.Q62Totale_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.Q62Totale_IresColumn), Value, Me.dt760_027.Q62Totale_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Totale_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Q62Totale_IresColumn), Me.dt760_027.Q62Totale_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FlagN15 is the only member read through GetFieldShort. It has no bolNegative overload.
        ''' Changing bridator type would mean changing the getter call and the Short setter together.
        ''' </summary>
        Public Property FlagN15() As Short
            Get
                ' GetFieldShort takes only the cell and the name, with no third flag argument.
                ' Callers therefore cannot choose the bolNegative behaviour for this column.
                Return Me.GetFieldShort(Me(Me.dt760_027.FlagN15Column), Me.dt760_027.FlagN15Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Because the file uses Option Strict Off, a caller may assign an Integer or Long
                ' here and it is narrowed to Short implicitly. For example, FlagN15 = 40000 raises
                ' an OverflowException at run time, since Short only holds -32768 to 32767.
                Me.SetField(Me(Me.dt760_027.FlagN15Column), Value, Me.dt760_027.FlagN15Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The _P columns from here to the end use the same Long pattern as the _Ires ones. Nothing
        ''' in the row treats the two groups differently beyond the column each one reads.
        ''' </summary>
        Public Property ReddTerr_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddTerr_PColumn), Me.dt760_027.ReddTerr_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.ReddTerr_PColumn), Value, Me.dt760_027.ReddTerr_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddTerr_P(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True or False here only changes the third argument given to GetFieldlong
                ' for ReddTerr_P. The stored cell is not modified by a read.
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddTerr_PColumn), Me.dt760_027.ReddTerr_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddFabb_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddFabb_PColumn), Me.dt760_027.ReddFabb_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like the other setters, this one writes only ReddFabb_P. Any totals or derived
                ' figures built from the _P columns must be recomputed and written by the caller.
                Me.SetField(Me(Me.dt760_027.ReddFabb_PColumn), Value, Me.dt760_027.ReddFabb_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddFabb_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddFabb_PColumn), Me.dt760_027.ReddFabb_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddEntiContPub_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddEntiContPub_PColumn), Me.dt760_027.ReddEntiContPub_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column object is looked up on dt760_027 at every call rather than cached in
                ' the row. A reassigned column member is therefore picked up on the next access.
                Me.SetField(Me(Me.dt760_027.ReddEntiContPub_PColumn), Value, Me.dt760_027.ReddEntiContPub_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddEntiContPub_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddEntiContPub_PColumn), Me.dt760_027.ReddEntiContPub_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddAllAgr_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddAllAgr_PColumn), Me.dt760_027.ReddAllAgr_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Same contract as the other Long setters: the current cell, the new Long and the
                ' column name go to SetField in that order.
                Me.SetField(Me(Me.dt760_027.ReddAllAgr_PColumn), Value, Me.dt760_027.ReddAllAgr_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddAllAgr_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddAllAgr_PColumn), Me.dt760_027.ReddAllAgr_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddArtProf_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddArtProf_PColumn), Me.dt760_027.ReddArtProf_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' ReddArtProf_P follows the identical pattern. Copying it for a new column means
                ' changing all three column references in both the getter and the setter.
                Me.SetField(Me(Me.dt760_027.ReddArtProf_PColumn), Value, Me.dt760_027.ReddArtProf_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddArtProf_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddArtProf_PColumn), Me.dt760_027.ReddArtProf_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddImpContOrd_P() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddImpContOrd_PColumn), Me.dt760_027.ReddImpContOrd_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.ReddImpContOrd_PColumn), Value, Me.dt760_027.ReddImpContOrd_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddImpContOrd_P(ByVal bolNegative As Boolean) As Long
            Get
                ' Last flagged overload in the row. Every Long column here has one, while FlagN15
                ' has none.
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddImpContOrd_PColumn), Me.dt760_027.ReddImpContOrd_PColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

End Class
