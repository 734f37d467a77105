' Gives typed access to the cells of one row of table 760_168, with each property reading or
' writing one column through the helpers GetFieldlong, GetFieldShort and SetField. Each call
' passes the cell value, fetched by indexing the row with the column object, together with that
' column's ColumnName. Most Long columns come as a read/write property and a read-only overload of
' the same name; the plain getter hard-codes False as the third GetFieldlong argument, while the
' overload forwards a caller-chosen bolNegative. Every property reaches its column through the
' dt760_168 member, so the row must be attached to a table that exposes these column objects. The
' one Short column screens its value before writing; the Long setters write whatever they receive.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_168
    Inherits DataSetBase

    Partial Public Class _760_168Row
        Inherits DataRowBase

        ''' <summary>
        ''' Parameterless read/write form of the column. Because its getter passes False, reading
        ''' GN3c2_Ires gives the same result as reading GN3c2_Ires(False).
        ''' </summary>
        Public Property GN3c2_Ires() As Long
            Get
                ' The row is indexed by the DataColumn object rather than by name. The column name
                ' is passed separately so GetFieldlong receives both the cell value and bridator name.
                Return Me.GetFieldlong(Me(Me.dt760_168.GN3c2_IresColumn), Me.dt760_168.GN3c2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter takes no flag. The incoming value goes unchanged to SetField with the
                ' same cell and column name as the getter, so bolNegative only ever affects reads.
                Me.SetField(Of Long)(Me(Me.dt760_168.GN3c2_IresColumn), value, Me.dt760_168.GN3c2_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic accepts this second property of the same name because its parameter list
        ''' differs. It is ReadOnly, so any write to the column still goes through the parameterless
        ''' form above.
        ''' </summary>
        Public ReadOnly Property GN3c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded untouched as the third GetFieldlong argument; whatever
                ' it changes in the returned number is decided inside that helper, not here.
                Return Me.GetFieldlong(Me(Me.dt760_168.GN3c2_IresColumn), Me.dt760_168.GN3c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same getter, setter and overload pattern as GN3c2_Ires, bound to GN3_IresColumn. When
        ''' copying or editing one of these blocks, the column must match in all three places, or
        ''' reads and writes will target different cells.
        ''' </summary>
        Public Property GN3_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN3_IresColumn), Me.dt760_168.GN3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN3_IresColumn), value, Me.dt760_168.GN3_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flagged read of GN3_Ires; the call is identical to the getter above except for
        ''' the forwarded flag.
        ''' </summary>
        Public ReadOnly Property GN3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN3_IresColumn), Me.dt760_168.GN3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to GN4DaRF60_IresColumn and paired below with a flagged read-only overload,
        ''' following the same False-by-default rule.
        ''' </summary>
        Public Property GN4DaRF60_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN4DaRF60_IresColumn), Me.dt760_168.GN4DaRF60_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN4DaRF60_IresColumn), value, Me.dt760_168.GN4DaRF60_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN4DaRF60_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN4DaRF60_IresColumn), Me.dt760_168.GN4DaRF60_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to GN4DaRF72_IresColumn; its structure differs from the GN4DaRF60_Ires block only
        ''' in the column object used.
        ''' </summary>
        Public Property GN4DaRF72_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN4DaRF72_IresColumn), Me.dt760_168.GN4DaRF72_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN4DaRF72_IresColumn), value, Me.dt760_168.GN4DaRF72_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN4DaRF72_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN4DaRF72_IresColumn), Me.dt760_168.GN4DaRF72_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GN4_DaRS_Ires and GN4_DaRSPiena_Ires are separate columns with separate column objects,
        ''' so writing one never changes the other.
        ''' </summary>
        Public Property GN4_DaRS_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN4_DaRS_IresColumn), Me.dt760_168.GN4_DaRS_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN4_DaRS_IresColumn), value, Me.dt760_168.GN4_DaRS_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN4_DaRS_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN4_DaRS_IresColumn), Me.dt760_168.GN4_DaRS_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN4_DaRSPiena_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN4_DaRSPiena_IresColumn), Me.dt760_168.GN4_DaRSPiena_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN4_DaRSPiena_IresColumn), value, Me.dt760_168.GN4_DaRSPiena_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN4_DaRSPiena_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN4_DaRSPiena_IresColumn), Me.dt760_168.GN4_DaRSPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the Long columns, this Short column has no bolNegative overload. It is read with
        ''' GetFieldShort, which receives only the cell and the column name.
        ''' </summary>
        Public Property GN4_Flag_Ires() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_168.GN4_Flag_IresColumn), Me.dt760_168.GN4_Flag_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on the value's text against a pipe-separated list.
                ' With this list only 0 and 1 pass: 2 gives "2" and -1 gives "-1", neither of
                ' which is found. Any longer entry added to the list would also accept every
                ' fragment of bridator text, so "0|1|12" would let 2 through.
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value is reported only through a modal message box that names it;
                    ' no exception is raised. The caller's assignment therefore returns normally,
                    ' and code that needs to know whether the write happened must read the
                    ' property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GN4_Flag_Ires della tabella 760_168", value.ToString))
                    ' Exit Property skips the SetField below, so a rejected value leaves the cell
                    ' as it was. For example, assigning 10 over a stored 1 fails the test, because
                    ' "0|1" does not contain "10", and the property still reads 1.
                    Exit Property
                End If
                ' Reached only for 0 or 1, since those are the only Short values whose text is a
                ' substring of "0|1".
                Me.SetField(Of Short)(Me(Me.dt760_168.GN4_Flag_IresColumn), value, Me.dt760_168.GN4_Flag_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read/write GN4_DiCui_Ires with the usual flagged overload. Its setter, like every Long
        ''' setter in this class, applies no range or list check.
        ''' </summary>
        Public Property GN4_DiCui_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN4_DiCui_IresColumn), Me.dt760_168.GN4_DiCui_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN4_DiCui_IresColumn), value, Me.dt760_168.GN4_DiCui_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN4_DiCui_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN4_DiCui_IresColumn), Me.dt760_168.GN4_DiCui_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GN4_PerdPiena_Ires follows the same pattern; the getter's fixed False and the overload's
        ''' forwarded flag are the only differences between its two reads.
        ''' </summary>
        Public Property GN4_PerdPiena_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN4_PerdPiena_IresColumn), Me.dt760_168.GN4_PerdPiena_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN4_PerdPiena_IresColumn), value, Me.dt760_168.GN4_PerdPiena_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN4_PerdPiena_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN4_PerdPiena_IresColumn), Me.dt760_168.GN4_PerdPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GN4_Ires is a column of its own. Nothing in this class computes it from the other GN4
        ''' columns, so any relation between them has to be kept by the code that sets them.
        ''' </summary>
        Public Property GN4_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN4_IresColumn), Me.dt760_168.GN4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN4_IresColumn), value, Me.dt760_168.GN4_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN4_IresColumn), Me.dt760_168.GN4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' First of the GN5 columns, again a read/write property plus a flagged read-only overload.
        ''' </summary>
        Public Property GN5_PerdNoComp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN5_PerdNoComp_IresColumn), Me.dt760_168.GN5_PerdNoComp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN5_PerdNoComp_IresColumn), value, Me.dt760_168.GN5_PerdNoComp_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN5_PerdNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN5_PerdNoComp_IresColumn), Me.dt760_168.GN5_PerdNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GN5_ProvEsenti_Ires uses the same three calls, each naming GN5_ProvEsenti_IresColumn.
        ''' </summary>
        Public Property GN5_ProvEsenti_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN5_ProvEsenti_IresColumn), Me.dt760_168.GN5_ProvEsenti_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN5_ProvEsenti_IresColumn), value, Me.dt760_168.GN5_ProvEsenti_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN5_ProvEsenti_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN5_ProvEsenti_IresColumn), Me.dt760_168.GN5_ProvEsenti_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GN5_Ires is stored independently of GN5_PerdNoComp_Ires and GN5_ProvEsenti_Ires; no
        ''' setter here updates it from them.
        ''' </summary>
        Public Property GN5_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN5_IresColumn), Me.dt760_168.GN5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN5_IresColumn), value, Me.dt760_168.GN5_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN5_IresColumn), Me.dt760_168.GN5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Start of the GN6 columns, which use the same pair layout as the earlier Long columns.
        ''' </summary>
        Public Property GN6DaRF58_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN6DaRF58_IresColumn), Me.dt760_168.GN6DaRF58_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN6DaRF58_IresColumn), value, Me.dt760_168.GN6DaRF58_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN6DaRF58_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN6DaRF58_IresColumn), Me.dt760_168.GN6DaRF58_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GN6NoAssog_Ires: getter with False, setter through SetField, and a read-only overload
        ''' forwarding bolNegative.
        ''' </summary>
        Public Property GN6NoAssog_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN6NoAssog_IresColumn), Me.dt760_168.GN6NoAssog_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN6NoAssog_IresColumn), value, Me.dt760_168.GN6NoAssog_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN6NoAssog_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN6NoAssog_IresColumn), Me.dt760_168.GN6NoAssog_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN6Prov_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN6Prov_IresColumn), Me.dt760_168.GN6Prov_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN6Prov_IresColumn), value, Me.dt760_168.GN6Prov_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN6Prov_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN6Prov_IresColumn), Me.dt760_168.GN6Prov_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GN6Redd_Ires follows the same layout, with the column object and its ColumnName taken
        ''' from the same dt760_168 member in every call.
        ''' </summary>
        Public Property GN6Redd_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN6Redd_IresColumn), Me.dt760_168.GN6Redd_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN6Redd_IresColumn), value, Me.dt760_168.GN6Redd_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN6Redd_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN6Redd_IresColumn), Me.dt760_168.GN6Redd_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GN6StartUp_Ires is the last column in this class that has a flagged read-only overload.
        ''' </summary>
        Public Property GN6StartUp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN6StartUp_IresColumn), Me.dt760_168.GN6StartUp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_168.GN6StartUp_IresColumn), value, Me.dt760_168.GN6StartUp_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN6StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN6StartUp_IresColumn), Me.dt760_168.GN6StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' GN6ACE_Ires has no bolNegative overload, so within this class every read of it passes
        ''' False to GetFieldlong.
        ''' </summary>
        Public Property GN6ACE_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.GN6ACE_IresColumn), Me.dt760_168.GN6ACE_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value goes straight to SetField without screening; in this class only
                ' GN4_Flag_Ires checks its input before writing.
                Me.SetField(Of Long)(Me(Me.dt760_168.GN6ACE_IresColumn), value, Me.dt760_168.GN6ACE_IresColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
