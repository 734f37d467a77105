' Gives typed access to the cells of one row of table 760_103, inside a partial typed dataset
' whose table object each row reaches through dt760_103. Each Long column gets a pair of
' accessors: a read/write property, and a read-only overload that takes a Boolean and passes it on
' to GetFieldlong. Reads and writes go through helpers called on the row itself (GetFieldlong,
' GetFieldString, GetFieldShort, SetField), which receive the raw cell as Object plus the column
' name, so conversion and null handling live there. CalcPerd is the only setter that checks its
' input before writing.
Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel

Partial Public Class ds760_103
    Inherits DataSetBase

#Region " Riga "

    Partial Public Class _760_103Row
        Inherits DataRowBase

#Region " Proprieta' specifiche del DB "
        ''' <summary>
        ''' Gets or sets the FC31 value.
        ''' </summary>
        Public Overloads Property FC31() As Long
            Get
                ' The cell is passed as Object together with the column name, so GetFieldlong does
                ' the conversion to Long and names the column. This typed property adds no
                ' handling of bridator own for empty cells.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC31Column), Object), _
                            Me.dt760_103.FC31Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The setter hands SetField the cell's current value, the new Long and the column
                ' name, so the helper sees both old and new values. No range check happens here,
                ' so any Long, zero or negative included, reaches SetField.
                Me.SetField(CType(Me(Me.dt760_103.FC31Column), Object), Value, Me.dt760_103.FC31Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB tells the two FC31 members apart only by the Boolean argument. FC31 with no argument
        ''' binds to the read/write form above, and FC31(True) or FC31(False) binds to this
        ''' read-only one, which has no setter.
        ''' </summary>
        Public Overloads ReadOnly Property FC31(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes to GetFieldlong unchanged as a third argument. Whatever it changes
                ' in the returned number is decided inside that helper, so callers get the same
                ' result here as from the two-argument form only when the helper ignores the flag.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC31Column), Object), _
                            Me.dt760_103.FC31Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Gets or sets the FC32 value.
        ''' </summary>
        Public Overloads Property FC32() As Long
            Get
                ' The DataRow indexer already returns Object, so the CType only makes the argument
                ' type explicit. Reading through the indexer uses the row's current version, so on
                ' a deleted row the access fails before GetFieldlong is reached.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC32Column), Object), _
                            Me.dt760_103.FC32Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The column object comes from dt760_103, so the property depends on that table
                ' member being set for this row. Renaming FC32Column in the table class breaks
                ' this line at compile time rather than at run time.
                Me.SetField(CType(Me(Me.dt760_103.FC32Column), Object), Value, Me.dt760_103.FC32Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is read-only, so code that needs to write FC32 must use the parameterless
        ''' property. The Boolean affects only how the stored value is read back.
        ''' </summary>
        Public Overloads ReadOnly Property FC32(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC32Column), Object), _
                            Me.dt760_103.FC32Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Gets or sets the FC33 value.
        ''' </summary>
        Public Overloads Property FC33() As Long
            Get
                ' Only the column object and name change from FC31 and FC32. Copying this block
                ' for a new column means changing both arguments consistently, or the value of one
                ' column would be reported under another column's name.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC33Column), Object), _
                            Me.dt760_103.FC33Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The write goes into the in-memory row only. Persisting it to the database is
                ' left to whatever later saves the dataset.
                Me.SetField(CType(Me(Me.dt760_103.FC33Column), Object), Value, Me.dt760_103.FC33Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property FC33(ByVal bolNegative As Boolean) As Long
            Get
                ' Same forwarding as the other bolNegative overloads; FC33 and FC33(flag) read the
                ' same cell and differ only in how GetFieldlong is invoked.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC33Column), Object), _
                            Me.dt760_103.FC33Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Gets or sets the FC34 value.
        ''' </summary>
        Public Overloads Property FC34() As Long
            Get
                ' ColumnName is read from the column object on every call rather than held as a
                ' literal, so the name passed to the helper always matches the table definition.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC34Column), Object), _
                            Me.dt760_103.FC34Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Passing the column name lets SetField name the column when it reports a failure
                ' or applies column-specific handling, without knowing which property called it.
                Me.SetField(CType(Me(Me.dt760_103.FC34Column), Object), Value, Me.dt760_103.FC34Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property FC34(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only counterpart of FC34 with the flag forwarded as is.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC34Column), Object), _
                            Me.dt760_103.FC34Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Gets or sets the FC35 value.
        ''' </summary>
        Public Overloads Property FC35() As Long
            Get
                ' FC35 follows the same get pattern; a Long cell that holds DBNull is handled
                ' entirely by GetFieldlong, because nothing here tests for it.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC35Column), Object), _
                            Me.dt760_103.FC35Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Assigning the same value again still calls SetField, since the setter does not
                ' compare old and new values itself.
                Me.SetField(CType(Me(Me.dt760_103.FC35Column), Object), Value, Me.dt760_103.FC35Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property FC35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC35Column), Object), _
                            Me.dt760_103.FC35Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Gets or sets the FC36PerdLim value.
        ''' </summary>
        Public Overloads Property FC36PerdLim() As Long
            Get
                ' FC36PerdLim and FC36PerdPiena are separate columns from FC36 below. Each
                ' property reads only its own cell, so no total or consistency between them is
                ' kept here.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC36PerdLimColumn), Object), _
                            Me.dt760_103.FC36PerdLimColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The write is independent of FC36 and FC36PerdPiena; changing one does not update
                ' the others.
                Me.SetField(CType(Me(Me.dt760_103.FC36PerdLimColumn), Object), Value, Me.dt760_103.FC36PerdLimColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property FC36PerdLim(ByVal bolNegative As Boolean) As Long
            Get
                ' As with the other overloads, the Boolean changes only how GetFieldlong treats
                ' the read value, never the stored cell.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC36PerdLimColumn), Object), _
                            Me.dt760_103.FC36PerdLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Gets or sets the FC36PerdPiena value.
        ''' </summary>
        Public Overloads Property FC36PerdPiena() As Long
            Get
                ' Reads FC36PerdPiena through its own column object from dt760_103.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC36PerdPienaColumn), Object), _
                            Me.dt760_103.FC36PerdPienaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The same unchecked write as the other Long setters, into the FC36PerdPiena cell.
                Me.SetField(CType(Me(Me.dt760_103.FC36PerdPienaColumn), Object), Value, Me.dt760_103.FC36PerdPienaColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property FC36PerdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC36PerdPienaColumn), Object), _
                            Me.dt760_103.FC36PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Gets or sets the FC36 value.
        ''' </summary>
        Public Overloads Property FC36() As Long
            Get
                ' FC36 is declared after its two variant columns but reads its own distinct cell;
                ' declaration order has no effect on behaviour.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC36Column), Object), _
                            Me.dt760_103.FC36Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(CType(Me(Me.dt760_103.FC36Column), Object), Value, Me.dt760_103.FC36Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property FC36(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag is forwarded unchanged, as for the other Long columns.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC36Column), Object), _
                            Me.dt760_103.FC36Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Gets or sets the FC37 value.
        ''' </summary>
        Public Overloads Property FC37() As Long
            Get
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC37Column), Object), _
                            Me.dt760_103.FC37Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writes FC37 with no validation, unlike CalcPerd further down.
                Me.SetField(CType(Me(Me.dt760_103.FC37Column), Object), Value, Me.dt760_103.FC37Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property FC37(ByVal bolNegative As Boolean) As Long
            Get
                ' Same flag forwarding for FC37.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC37Column), Object), _
                            Me.dt760_103.FC37Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Gets or sets the FC38Perd value.
        ''' </summary>
        Public Property FC38Perd() As String
            Get
                ' FC38Perd is a String column, so it has no Overloads keyword and no Boolean
                ' overload. Reading goes through GetFieldString, which decides what an empty or
                ' DBNull cell returns.
                Return Me.GetFieldString(CType(Me(Me.dt760_103.FC38PerdColumn), Object), _
                            Me.dt760_103.FC38PerdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The String value reaches SetField as is; the property neither trims it nor
                ' checks its length against the column.
                Me.SetField(CType(Me(Me.dt760_103.FC38PerdColumn), Object), Value, Me.dt760_103.FC38PerdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the FC38 value.
        ''' </summary>
        Public Overloads Property FC38() As Long
            Get
                ' FC38 is the Long column next to the text column FC38Perd, and each accessor
                ' touches only its own cell.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC38Column), Object), _
                            Me.dt760_103.FC38Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(CType(Me(Me.dt760_103.FC38Column), Object), Value, Me.dt760_103.FC38Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property FC38(ByVal bolNegative As Boolean) As Long
            Get
                ' Same flag forwarding for FC38.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC38Column), Object), _
                            Me.dt760_103.FC38Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Gets or sets the FC39 value.
        ''' </summary>
        Public Overloads Property FC39() As Long
            Get
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC39Column), Object), _
                            Me.dt760_103.FC39Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The FC39 write behaves like every other Long setter here.
                Me.SetField(CType(Me(Me.dt760_103.FC39Column), Object), Value, Me.dt760_103.FC39Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property FC39(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC39Column), Object), _
                            Me.dt760_103.FC39Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Gets or sets the CalcPerd value.
        ''' </summary>
        Public Property CalcPerd() As Short
            Get
                ' CalcPerd is a Short column read through GetFieldShort and, like FC38Perd, has no
                ' Boolean overload.
                Return Me.GetFieldShort(CType(Me(Me.dt760_103.CalcPerdColumn), Object), _
                            Me.dt760_103.CalcPerdColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value.ToString is searched for as a substring of "0|1". Because a Short never
                ' prints as "|" or "0|1", only 0 and 1 pass. For example 1 gives "1", which is
                ' found, while 2 gives "2" and 10 gives "10", neither of which is found.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value shows a modal message box and the setter returns normally
                    ' without raising an error. The cell keeps its previous value, and the caller
                    ' is not told the assignment was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcPerd della tabella 760_103", Value.ToString))
                Else
                    ' Only accepted values of 0 or 1 get here and are written through SetField
                    ' like the other columns.
                    Me.SetField(CType(Me(Me.dt760_103.CalcPerdColumn), Object), Value, Me.dt760_103.CalcPerdColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the PerdMisLim value.
        ''' </summary>
        Public Overloads Property PerdMisLim() As Long
            Get
                ' PerdMisLim and PerdMisPiena pair up the same way as the FC36 variants, as two
                ' independent Long cells.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.PerdMisLimColumn), Object), _
                            Me.dt760_103.PerdMisLimColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(CType(Me(Me.dt760_103.PerdMisLimColumn), Object), Value, Me.dt760_103.PerdMisLimColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PerdMisLim(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag forwarded unchanged for PerdMisLim.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.PerdMisLimColumn), Object), _
                            Me.dt760_103.PerdMisLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Gets or sets the PerdMisPiena value.
        ''' </summary>
        Public Overloads Property PerdMisPiena() As Long
            Get
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.PerdMisPienaColumn), Object), _
                            Me.dt760_103.PerdMisPienaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' No check ties PerdMisPiena to PerdMisLim when either is written.
                Me.SetField(CType(Me(Me.dt760_103.PerdMisPienaColumn), Object), Value, Me.dt760_103.PerdMisPienaColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PerdMisPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.PerdMisPienaColumn), Object), _
                            Me.dt760_103.PerdMisPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Gets or sets the FC40c1 value.
        ''' </summary>
        Public Overloads Property FC40c1() As Long
            Get
                ' FC40c1 and FC40c2 are separate cells; reading one never looks at the other.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC40c1Column), Object), _
                            Me.dt760_103.FC40c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(CType(Me(Me.dt760_103.FC40c1Column), Object), Value, Me.dt760_103.FC40c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property FC40c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Same forwarding pattern for FC40c1.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC40c1Column), Object), _
                            Me.dt760_103.FC40c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FC40c2 uses the same get, set and bolNegative pattern as FC40c1 but reads and writes bridator
        ''' own column.
        ''' </summary>
        Public Overloads Property FC40c2() As Long
            Get
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC40c2Column), Object), _
                            Me.dt760_103.FC40c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writes FC40c2 only.
                Me.SetField(CType(Me(Me.dt760_103.FC40c2Column), Object), Value, Me.dt760_103.FC40c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property FC40c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC40c2Column), Object), _
                            Me.dt760_103.FC40c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Gets or sets the FC41c1 value.
        ''' </summary>
        Public Overloads Property FC41c1() As Long
            Get
                ' FC41c1 repeats the Long accessor pattern on its own column.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC41c1Column), Object), _
                            Me.dt760_103.FC41c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(CType(Me(Me.dt760_103.FC41c1Column), Object), Value, Me.dt760_103.FC41c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property FC41c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC41c1Column), Object), _
                            Me.dt760_103.FC41c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FC41c2 mirrors FC41c1 and stores bridator value in the separate FC41c2 column.
        ''' </summary>
        Public Overloads Property FC41c2() As Long
            Get
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC41c2Column), Object), _
                            Me.dt760_103.FC41c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writes FC41c2 independently of FC41c1.
                Me.SetField(CType(Me(Me.dt760_103.FC41c2Column), Object), Value, Me.dt760_103.FC41c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property FC41c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC41c2Column), Object), _
                            Me.dt760_103.FC41c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Gets or sets the FC71c1 value.
        ''' </summary>
        Public Overloads Property FC71c1() As Long
            Get
                ' FC71c1 is the last typed column in the row, accessed in the same way as the FC40
                ' and FC41 columns.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC71c1Column), Object), _
                            Me.dt760_103.FC71c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(CType(Me(Me.dt760_103.FC71c1Column), Object), Value, Me.dt760_103.FC71c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property FC71c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every other bolNegative overload here, this one only forwards the flag and
                ' returns whatever GetFieldlong computes.
                Return Me.GetFieldlong(CType(Me(Me.dt760_103.FC71c1Column), Object), _
                            Me.dt760_103.FC71c1Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


    End Class
#End Region


End Class
