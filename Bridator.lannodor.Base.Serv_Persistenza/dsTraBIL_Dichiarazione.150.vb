Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every property in this class follows one pattern: the getter hands the cell value and
        ''' the column name to GetFieldString, and the setter hands the current cell value, the new
        ''' value and the column name to SetField. A new field should copy this shape, with all
        ''' three references naming the same column.
        ''' </summary>
        Public Property Comp_N30() As String
            Get
                ' The cell is read through the ADO.NET row indexer before the base routine runs.
                ' On a deleted row, reading the current version raises the ADO.NET error here,
                ' whatever GetFieldString would do.
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N30Column), dtBIL_088.Comp_N30Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell value is read before the write and passed along with the new
                ' value. The deleted-row rule therefore applies to the setter as well. The column
                ' name is passed as text, so renaming a column changes the key the base routines
                ' receive, even though the column object still resolves.
                Me.SetField(Me(dtBIL_088.Comp_N30Column), value, dtBIL_088.Comp_N30Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_N31 through Comp_N35 form a consecutive run, and each maps one-to-one onto the
        ''' like-named Comp_*Column of dtBIL_088, so a value written through one property never
        ''' shows through another.
        ''' </summary>
        Public Property Comp_N31() As String
            Get
                ' The indexer is called without a version argument, so it reads the row's default
                ' version. Outside an edit that is the Current value; between BeginEdit and
                ' EndEdit it is the Proposed value, so the getter sees assignments made earlier in
                ' the same edit.
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N31Column), dtBIL_088.Comp_N31Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The String the caller supplies is forwarded unchanged. The shown code does no
                ' trimming, padding or conversion, so whatever shaping the stored text needs must
                ' happen in SetField or before the call.
                Me.SetField(Me(dtBIL_088.Comp_N31Column), value, dtBIL_088.Comp_N31Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The row indexer is keyed by a DataColumn object, so the column must belong to the same
        ''' table as this row. If it does not, ADO.NET raises ArgumentException before
        ''' GetFieldString is reached.
        ''' </summary>
        Public Property Comp_N32() As String
            Get
                ' The indexer returns Object, and a null cell arrives as DBNull.Value rather than
                ' Nothing. The String handed back to the caller therefore depends entirely on how
                ' GetFieldString treats DBNull.
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N32Column), dtBIL_088.Comp_N32Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The value passed as the current one comes from the default version, just as in
                ' the getter. For example, if Comp_N32 holds "A" and, inside one edit, is set to
                ' "B" and then to "C", the second call gives SetField "B" as the current value,
                ' not "A".
                Me.SetField(Me(dtBIL_088.Comp_N32Column), value, dtBIL_088.Comp_N32Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N33() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N33Column), dtBIL_088.Comp_N33Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter always calls SetField, even when the new text equals what the cell
                ' already holds. Whether an unchanged value leaves the row state alone is decided
                ' inside SetField.
                Me.SetField(Me(dtBIL_088.Comp_N33Column), value, dtBIL_088.Comp_N33Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N34() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N34Column), dtBIL_088.Comp_N34Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N34Column), value, dtBIL_088.Comp_N34Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N35() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N35Column), dtBIL_088.Comp_N35Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N35Column), value, dtBIL_088.Comp_N35Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_N69 is declared between Comp_N35 and Comp_N36. Each property finds bridator column by
        ''' reference, so declaration order has no effect on which field a property reads or writes.
        ''' </summary>
        Public Property Comp_N69() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N69Column), dtBIL_088.Comp_N69Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N69Column), value, dtBIL_088.Comp_N69Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N36() As String
            Get
                ' Comp_N36 resumes the run that Comp_N69 interrupts, and it keeps the same getter
                ' and setter shape.
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N36Column), dtBIL_088.Comp_N36Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N36Column), value, dtBIL_088.Comp_N36Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N37() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N37Column), dtBIL_088.Comp_N37Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N37Column), value, dtBIL_088.Comp_N37Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N38() As String
            Get
                ' A getter reaches dtBIL_088 twice per call: once for the column object given to
                ' the indexer and once for that column's ColumnName. Both must point to
                ' Comp_N38Column, or the value read and the name reported will refer to different
                ' fields.
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N38Column), dtBIL_088.Comp_N38Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N38Column), value, dtBIL_088.Comp_N38Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N39() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N39Column), dtBIL_088.Comp_N39Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N39Column), value, dtBIL_088.Comp_N39Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Every property here is typed String, so callers that store numbers or dates in these
        ''' columns must convert the values themselves. The shown code carries them as text in both
        ''' directions.
        ''' </summary>
        Public Property Comp_N40() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N40Column), dtBIL_088.Comp_N40Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N40Column), value, dtBIL_088.Comp_N40Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N41() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N41Column), dtBIL_088.Comp_N41Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N41Column), value, dtBIL_088.Comp_N41Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N42() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N42Column), dtBIL_088.Comp_N42Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N42Column), value, dtBIL_088.Comp_N42Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N43() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N43Column), dtBIL_088.Comp_N43Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' ADO.NET DataTable and DataRow are safe only for concurrent reads. Two threads
                ' calling setters on the same row, or on rows of the same table, need outside
                ' locking.
                Me.SetField(Me(dtBIL_088.Comp_N43Column), value, dtBIL_088.Comp_N43Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N44() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N44Column), dtBIL_088.Comp_N44Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N44Column), value, dtBIL_088.Comp_N44Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N45() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N45Column), dtBIL_088.Comp_N45Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N45Column), value, dtBIL_088.Comp_N45Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N46() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N46Column), dtBIL_088.Comp_N46Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N46Column), value, dtBIL_088.Comp_N46Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N47() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N47Column), dtBIL_088.Comp_N47Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N47Column), value, dtBIL_088.Comp_N47Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Comp_N50 is declared directly after Comp_N47. Like the other properties, it depends only
        ''' on its own column object, so the position of a declaration has no bearing on which field
        ''' it reaches.
        ''' </summary>
        Public Property Comp_N50() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N50Column), dtBIL_088.Comp_N50Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N50Column), value, dtBIL_088.Comp_N50Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N51() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N51Column), dtBIL_088.Comp_N51Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N51Column), value, dtBIL_088.Comp_N51Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N52() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N52Column), dtBIL_088.Comp_N52Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter changes only the Comp_N52 cell of this row. Any effect on other
                ' cells, the row state or the owning dataset comes from SetField or from ADO.NET
                ' events it triggers.
                Me.SetField(Me(dtBIL_088.Comp_N52Column), value, dtBIL_088.Comp_N52Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N53() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N53Column), dtBIL_088.Comp_N53Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N53Column), value, dtBIL_088.Comp_N53Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N54() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N54Column), dtBIL_088.Comp_N54Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N54Column), value, dtBIL_088.Comp_N54Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N55() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N55Column), dtBIL_088.Comp_N55Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N55Column), value, dtBIL_088.Comp_N55Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Callers bind to property names, not column names. Renaming this property breaks every
        ''' caller even though Comp_N57Column and its ColumnName are unchanged, and renaming the
        ''' column alone leaves the property name as it was.
        ''' </summary>
        Public Property Comp_N57() As String
            Get
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N57Column), dtBIL_088.Comp_N57Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N57Column), value, dtBIL_088.Comp_N57Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N58() As String
            Get
                ' Comp_N58 is the last property in this part of the class. A field added after it
                ' must reference its own column in the indexer, in SetField and in both ColumnName
                ' arguments.
                Return Me.GetFieldString(Me(dtBIL_088.Comp_N58Column), dtBIL_088.Comp_N58Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtBIL_088.Comp_N58Column), value, dtBIL_088.Comp_N58Column.ColumnName)
            End Set
        End Property
    End Class
End Class
