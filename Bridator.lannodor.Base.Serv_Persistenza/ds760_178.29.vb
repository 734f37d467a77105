' Typed accessors for one row of the 760_178 table: each property of _760_178Row reads or writes
' one column, picks that column through the dt760_178 column objects, and passes the cell content
' and the column name to the DataRowBase helpers. Amounts are Long and go through GetFieldlong,
' text fields go through GetFieldString, and Sys_Identity goes through GetFieldInt; every setter
' calls SetField. The amounts come in three parallel sections, 530, 531 and 532, each with five
' Long amounts and two String fields. Most amounts also have a read-only overload taking a
' Boolean, which is forwarded as a third argument to GetFieldlong, so both forms of one amount
' read the same column.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_178
    Inherits DataSetBase


    Partial Public Class _760_178Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only overload taking a flag. The flag is passed unchanged to GetFieldlong as bridator
        ''' third argument; how it changes the returned amount is decided there. A plain overload
        ''' without the flag is declared for every other amount, but not for this one.
        ''' </summary>
        Public ReadOnly Property S530Beni(ByVal bolNegative As Boolean) As Long
            Get
                ' S530Beni is declared only in this form here, so every read of it must supply the
                ' flag, and no setter for S530BeniColumn appears in this class.
                Return GetFieldlong(Me(dt760_178.S530BeniColumn), dt760_178.S530BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain form of the amount: the getter calls GetFieldlong with two arguments only, so
        ''' whatever GetFieldlong does when no flag is given applies here; this setter is the only
        ''' writer of S530PersonaleColumn in the class.
        ''' </summary>
        Public Property S530Personale As Long
            Get
                ' The indexer Me(column) returns the raw cell content, and GetFieldlong turns it
                ' into the Long result; the column name is passed alongside it.
                Return GetFieldlong(Me(dt760_178.S530PersonaleColumn), dt760_178.S530PersonaleColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The first argument is the current cell content, not the column object; if
                ' SetField declares that parameter ByRef, Visual Basic copies the updated value
                ' back through the indexer after the call, and that write-back is how the
                ' assignment reaches the row.
                SetField(Me(dt760_178.S530PersonaleColumn), value, dt760_178.S530PersonaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as the plain S530Personale above; the two differ only in the
        ''' Boolean passed on to GetFieldlong, so any change to the column reference must be made in
        ''' both.
        ''' </summary>
        Public ReadOnly Property S530Personale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S530PersonaleColumn), dt760_178.S530PersonaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Example: S530Ammortamenti = 5000 calls SetField with the current cell of
        ''' S530AmmortamentiColumn, 5000 and that column's ColumnName; a later read of
        ''' S530Ammortamenti(True) passes the same cell and name plus True.
        ''' </summary>
        Public Property S530Ammortamenti As Long
            Get
                Return GetFieldlong(Me(dt760_178.S530AmmortamentiColumn), dt760_178.S530AmmortamentiColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S530AmmortamentiColumn), value, dt760_178.S530AmmortamentiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic allows this parameterized ReadOnly property to overload the plain one by
        ''' name; it has no setter, so writes must use the plain form.
        ''' </summary>
        Public ReadOnly Property S530Ammortamenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S530AmmortamentiColumn), dt760_178.S530AmmortamentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same three-part pattern as the other amounts: column cell, column name, and for setters
        ''' the new value in the middle position.
        ''' </summary>
        Public Property S530AltriCosti As Long
            Get
                Return GetFieldlong(Me(dt760_178.S530AltriCostiColumn), dt760_178.S530AltriCostiColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S530AltriCostiColumn), value, dt760_178.S530AltriCostiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag variant of S530AltriCosti; it reads the same cell as the plain getter.
        ''' </summary>
        Public ReadOnly Property S530AltriCosti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S530AltriCostiColumn), dt760_178.S530AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last of the five Long amounts in section 530, built the same way as the others.
        ''' </summary>
        Public Property S530CostiExtra As Long
            Get
                Return GetFieldlong(Me(dt760_178.S530CostiExtraColumn), dt760_178.S530CostiExtraColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S530CostiExtraColumn), value, dt760_178.S530CostiExtraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S530CostiExtra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S530CostiExtraColumn), dt760_178.S530CostiExtraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text field: read through GetFieldString rather than GetFieldlong, and no Boolean
        ''' overload exists for either String field in any section.
        ''' </summary>
        Public Property S530CodFisForn As String
            Get
                Return GetFieldString(Me(dt760_178.S530CodFisFornColumn), dt760_178.S530CodFisFornColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S530CodFisFornColumn), value, dt760_178.S530CodFisFornColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second String field of section 530, with no flag overload; its column is separate from
        ''' the 531 and 532 copies.
        ''' </summary>
        Public Property S530Comma10b As String
            Get
                Return GetFieldString(Me(dt760_178.S530Comma10bColumn), dt760_178.S530Comma10bColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S530Comma10bColumn), value, dt760_178.S530Comma10bColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Section 531 repeats the section 530 fields one for one. Only the column prefix differs,
        ''' so each accessor must name bridator own section's column in all three places: the indexer,
        ''' the ColumnName argument and the setter.
        ''' </summary>
        Public Property S531Beni As Long
            Get
                Return GetFieldlong(Me(dt760_178.S531BeniColumn), dt760_178.S531BeniColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S531BeniColumn), value, dt760_178.S531BeniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike section 530, section 531 declares both forms for Beni, so S531Beni can be written
        ''' and read with or without the flag.
        ''' </summary>
        Public ReadOnly Property S531Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S531BeniColumn), dt760_178.S531BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531Personale As Long
            Get
                Return GetFieldlong(Me(dt760_178.S531PersonaleColumn), dt760_178.S531PersonaleColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S531PersonaleColumn), value, dt760_178.S531PersonaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S531Personale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S531PersonaleColumn), dt760_178.S531PersonaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531Ammortamenti As Long
            Get
                Return GetFieldlong(Me(dt760_178.S531AmmortamentiColumn), dt760_178.S531AmmortamentiColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S531AmmortamentiColumn), value, dt760_178.S531AmmortamentiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S531Ammortamenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S531AmmortamentiColumn), dt760_178.S531AmmortamentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531AltriCosti As Long
            Get
                Return GetFieldlong(Me(dt760_178.S531AltriCostiColumn), dt760_178.S531AltriCostiColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S531AltriCostiColumn), value, dt760_178.S531AltriCostiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S531AltriCosti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S531AltriCostiColumn), dt760_178.S531AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each 531 accessor must use only S531 columns; all columns are reachable through
        ''' dt760_178, so a wrong column still compiles and would quietly read or write another
        ''' section.
        ''' </summary>
        Public Property S531CostiExtra As Long
            Get
                Return GetFieldlong(Me(dt760_178.S531CostiExtraColumn), dt760_178.S531CostiExtraColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S531CostiExtraColumn), value, dt760_178.S531CostiExtraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S531CostiExtra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S531CostiExtraColumn), dt760_178.S531CostiExtraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String counterpart of S530CodFisForn for section 531, read through GetFieldString.
        ''' </summary>
        Public Property S531CodFisForn As String
            Get
                Return GetFieldString(Me(dt760_178.S531CodFisFornColumn), dt760_178.S531CodFisFornColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S531CodFisFornColumn), value, dt760_178.S531CodFisFornColumn.ColumnName)
            End Set
        End Property

        Public Property S531Comma10b As String
            Get
                Return GetFieldString(Me(dt760_178.S531Comma10bColumn), dt760_178.S531Comma10bColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S531Comma10bColumn), value, dt760_178.S531Comma10bColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Section 532 follows the same field order as 530 and 531; when one section gains or loses
        ''' a field, the other two keep their own columns, so each must be edited separately.
        ''' </summary>
        Public Property S532Beni As Long
            Get
                Return GetFieldlong(Me(dt760_178.S532BeniColumn), dt760_178.S532BeniColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S532BeniColumn), value, dt760_178.S532BeniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for the 532 Beni column; like the 531 copy, it sits beside a writable
        ''' plain form.
        ''' </summary>
        Public ReadOnly Property S532Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S532BeniColumn), dt760_178.S532BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532Personale As Long
            Get
                Return GetFieldlong(Me(dt760_178.S532PersonaleColumn), dt760_178.S532PersonaleColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S532PersonaleColumn), value, dt760_178.S532PersonaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S532Personale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S532PersonaleColumn), dt760_178.S532PersonaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532Ammortamenti As Long
            Get
                Return GetFieldlong(Me(dt760_178.S532AmmortamentiColumn), dt760_178.S532AmmortamentiColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S532AmmortamentiColumn), value, dt760_178.S532AmmortamentiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S532Ammortamenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S532AmmortamentiColumn), dt760_178.S532AmmortamentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532AltriCosti As Long
            Get
                Return GetFieldlong(Me(dt760_178.S532AltriCostiColumn), dt760_178.S532AltriCostiColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S532AltriCostiColumn), value, dt760_178.S532AltriCostiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S532AltriCosti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S532AltriCostiColumn), dt760_178.S532AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last 532 amount; both its getter forms and its setter name S532CostiExtraColumn in every
        ''' position.
        ''' </summary>
        Public Property S532CostiExtra As Long
            Get
                Return GetFieldlong(Me(dt760_178.S532CostiExtraColumn), dt760_178.S532CostiExtraColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_178.S532CostiExtraColumn), value, dt760_178.S532CostiExtraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S532CostiExtra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_178.S532CostiExtraColumn), dt760_178.S532CostiExtraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text field for section 532, read through GetFieldString and written through the same
        ''' SetField call shape as the amounts.
        ''' </summary>
        Public Property S532CodFisForn As String
            Get
                Return GetFieldString(Me(dt760_178.S532CodFisFornColumn), dt760_178.S532CodFisFornColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S532CodFisFornColumn), value, dt760_178.S532CodFisFornColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Final String field of section 532, again without a flag variant.
        ''' </summary>
        Public Property S532Comma10b As String
            Get
                Return GetFieldString(Me(dt760_178.S532Comma10bColumn), dt760_178.S532Comma10bColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_178.S532Comma10bColumn), value, dt760_178.S532Comma10bColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is Integer, not Long, so it is read through GetFieldInt; changing its type
        ''' means changing both the helper call and the setter's value type together.
        ''' </summary>
        Public Property Sys_Identity As Integer
            Get
                Return GetFieldInt(Me(dt760_178.Sys_IdentityColumn), dt760_178.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' Same SetField call shape as the amount setters, here with an Integer value and
                ' the Sys_Identity column.
                SetField(Me(dt760_178.Sys_IdentityColumn), value, dt760_178.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

 
    End Class

End Class
