Partial Public Class ds760_097
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_097Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' bolNegative only shapes what the getter returns; the setter never reads it. So
        ''' row.RataIIIH4(True) = x stores exactly what row.RataIIIH4 = x stores. If a caller reads
        ''' with True and writes the result back, it must undo any sign change first.
        ''' </summary>
        Public Property RataIIIH4(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The cell and the name passed to GetFieldlong both come from the same column
                ' object. When this pattern is copied for a new field, change both references
                ' together, or the value is read from one column and reported under another's
                ' name.
                Return GetFieldlong(Me(dt760_097.RataIIIH4Column), dt760_097.RataIIIH4Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                ' As with the getter, the cell and the name handed to SetField must come from the
                ' same column.
                SetField(Me(dt760_097.RataIIIH4Column), value, dt760_097.RataIIIH4Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Works like RataIIIH4. The parameter is optional, so row.RataIVH4 and row.RataIVH4(False)
        ''' are the same read of the same cell.
        ''' </summary>
        Public Property RataIVH4(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' row.RataIVH4(True) and row.RataIVH4 read the same cell. Only the flag passed to
                ' GetFieldlong differs, so GetFieldlong alone decides what the flag does to the
                ' result.
                Return GetFieldlong(Me(dt760_097.RataIVH4Column), dt760_097.RataIVH4Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                ' Visual Basic accepts an argument on the left side of an assignment, so
                ' row.RataIVH4(True) = 5 compiles. The 5 still reaches SetField unchanged.
                SetField(Me(dt760_097.RataIVH4Column), value, dt760_097.RataIVH4Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Each Rata property reads and writes its own column. Nothing here keeps RataVH4 in step
        ''' with RataIVH4 or any other field.
        ''' </summary>
        Public Property RataVH4(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataVH4Column), dt760_097.RataVH4Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                ' The Long is handed over as given. No range or sign rule for this column is
                ' applied in the setter.
                SetField(Me(dt760_097.RataVH4Column), value, dt760_097.RataVH4Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' U9DiCuiH8H9, U9_1260 and U9 are three separate columns. Writing one leaves the other two
        ''' as they were, and these accessors recompute no total between them.
        ''' </summary>
        Public Property U9DiCuiH8H9(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_097.U9DiCuiH8H9Column), dt760_097.U9DiCuiH8H9Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                ' This setter stores only into U9DiCuiH8H9. A caller that expects U9 to reflect
                ' the change must assign U9 itself.
                SetField(Me(dt760_097.U9DiCuiH8H9Column), value, dt760_097.U9DiCuiH8H9Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The underscore is part of both the property name and the dt760_097 column member. Keep
        ''' the two spellings matched if either is renamed.
        ''' </summary>
        Public Property U9_1260(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_097.U9_1260Column), dt760_097.U9_1260Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                ' As with the other Long setters, the optional flag is accepted here but plays no
                ' part in what SetField receives.
                SetField(Me(dt760_097.U9_1260Column), value, dt760_097.U9_1260Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' U9 reads through the same GetFieldlong path as U9DiCuiH8H9 and U9_1260. The three can
        ''' still differ, since each holds whatever was last stored in its own cell.
        ''' </summary>
        Public Property U9(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_097.U9Column), dt760_097.U9Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_097.U9Column), value, dt760_097.U9Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This is the only Trasf field in this part of the row class. Its column is read and
        ''' written in isolation, like the Rata fields.
        ''' </summary>
        Public Property TrasfF24_9(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_097.TrasfF24_9Column), dt760_097.TrasfF24_9Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                ' The value passes straight to SetField with the TrasfF24_9 column and its name.
                ' There is no conversion in between.
                SetField(Me(dt760_097.TrasfF24_9Column), value, dt760_097.TrasfF24_9Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Years are kept as strings, with no parsing or range check here, so whatever text the
        ''' column accepts passes through unchanged. They take no bolNegative flag because they are
        ''' not read through GetFieldlong.
        ''' </summary>
        Public Property AnnoH4 As String
            Get
                ' GetFieldString takes no flag. The text comes back through GetFieldString alone,
                ' with no sign step applied to it.
                Return GetFieldString(Me(dt760_097.AnnoH4Column), dt760_097.AnnoH4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The String goes to the same SetField name the Long properties use. The type of
                ' value decides which SetField handling applies.
                SetField(Me(dt760_097.AnnoH4Column), value, dt760_097.AnnoH4Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Anno3H is a distinct column from AnnoH4 and AnnoH8. Nothing here checks that the year
        ''' strings agree or follow one another.
        ''' </summary>
        Public Property Anno3H As String
            Get
                Return GetFieldString(Me(dt760_097.Anno3HColumn), dt760_097.Anno3HColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' An empty string or any other text is passed through to SetField as given.
                SetField(Me(dt760_097.Anno3HColumn), value, dt760_097.Anno3HColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same read/write rules as RataIIIH4: bolNegative is honoured only on read.
        ''' </summary>
        Public Property RataI3H(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Reads RataI3H through GetFieldlong. It uses the same column object for both the
                ' cell and its reported name.
                Return GetFieldlong(Me(dt760_097.RataI3HColumn), dt760_097.RataI3HColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_097.RataI3HColumn), value, dt760_097.RataI3HColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' RataII3H is independent of RataI3H. Changing one never alters the other through these
        ''' accessors.
        ''' </summary>
        Public Property RataII3H(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataII3HColumn), dt760_097.RataII3HColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_097.RataII3HColumn), value, dt760_097.RataII3HColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same column-pairing pattern as the other 3H fields. Only the column member referenced
        ''' differs.
        ''' </summary>
        Public Property RataIII3H(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataIII3HColumn), dt760_097.RataIII3HColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_097.RataIII3HColumn), value, dt760_097.RataIII3HColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' RataIV3H passes its flag to GetFieldlong exactly as the H4 fields do.
        ''' </summary>
        Public Property RataIV3H(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataIV3HColumn), dt760_097.RataIV3HColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_097.RataIV3HColumn), value, dt760_097.RataIV3HColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' RataV3H closes the 3H group. Like the rest, it carries no link to its H4 counterpart
        ''' RataVH4.
        ''' </summary>
        Public Property RataV3H(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataV3HColumn), dt760_097.RataV3HColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                ' Writing RataV3H stores only into its own cell, not into RataVH4.
                SetField(Me(dt760_097.RataV3HColumn), value, dt760_097.RataV3HColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' AnnoH8 has the same plain string handling as AnnoH4, reading through GetFieldString with
        ''' no flag.
        ''' </summary>
        Public Property AnnoH8 As String
            Get
                Return GetFieldString(Me(dt760_097.AnnoH8Column), dt760_097.AnnoH8Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Whatever text is assigned is stored unchanged in the AnnoH8 column.
                SetField(Me(dt760_097.AnnoH8Column), value, dt760_097.AnnoH8Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same read/write rules as RataIIIH4: bolNegative is honoured only on read.
        ''' </summary>
        Public Property DiCuiCredH8(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The getter may be called with True for display while the raw form is kept for
                ' writing. Reading twice with different flags always targets the same cell.
                Return GetFieldlong(Me(dt760_097.DiCuiCredH8Column), dt760_097.DiCuiCredH8Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_097.DiCuiCredH8Column), value, dt760_097.DiCuiCredH8Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' DiCuiCredH9 is a separate column from DiCuiCredH8. Neither is derived from the other
        ''' here.
        ''' </summary>
        Public Property DiCuiCredH9(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_097.DiCuiCredH9Column), dt760_097.DiCuiCredH9Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                ' Stores into DiCuiCredH9 only. Any sum across the DiCuiCred fields must be kept
                ' by the caller.
                SetField(Me(dt760_097.DiCuiCredH9Column), value, dt760_097.DiCuiCredH9Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same as AnnoH4: a plain string accessor with no sign handling.
        ''' </summary>
        Public Property AnnoI1 As String
            Get
                Return GetFieldString(Me(dt760_097.AnnoI1Column), dt760_097.AnnoI1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter takes the String as is, so formatting of the year is up to the
                ' caller.
                SetField(Me(dt760_097.AnnoI1Column), value, dt760_097.AnnoI1Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' DiCuiCredI1 works like the H8 and H9 variants: a Long read through GetFieldlong with an
        ''' optional flag.
        ''' </summary>
        Public Property DiCuiCredI1(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_097.DiCuiCredI1Column), dt760_097.DiCuiCredI1Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_097.DiCuiCredI1Column), value, dt760_097.DiCuiCredI1Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' DiCuiCredI6 follows the same getter and setter pair. Only the referenced column changes.
        ''' </summary>
        Public Property DiCuiCredI6(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_097.DiCuiCredI6Column), dt760_097.DiCuiCredI6Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_097.DiCuiCredI6Column), value, dt760_097.DiCuiCredI6Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' DiCuiCredI7 is the last accessor in this part of the row class and uses the identical
        ''' pattern.
        ''' </summary>
        Public Property DiCuiCredI7(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return GetFieldlong(Me(dt760_097.DiCuiCredI7Column), dt760_097.DiCuiCredI7Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                ' As in every Long setter here, the value is stored as given and the flag is
                ' ignored.
                SetField(Me(dt760_097.DiCuiCredI7Column), value, dt760_097.DiCuiCredI7Column.ColumnName)
            End Set
        End Property


    End Class

End Class
