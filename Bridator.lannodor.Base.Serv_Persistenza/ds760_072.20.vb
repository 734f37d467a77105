Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase

#Region " Nested Classes Of DataRow "

#Region " _760_072Row "

    ''' <summary>
    ''' Classe "Riga-DataSet"
    ''' </summary>
    Partial Public Class _760_072Row
        Inherits DataRowBase


        '*** Tabella di riferimento

        ''' <summary>
        ''' Overload of VarDimVal62 that takes a flag. The caller's bolNegative goes straight to
        ''' GetFieldlong, while the parameterless getter always passes False. With no access
        ''' modifier this property is Public, which is the VB default for class properties.
        ''' </summary>
        ReadOnly Property VarDimVal62(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object and the column name passed beside it must come from the same
                ' column. When a block is copied for a new pair, rename both, or the value read
                ' and the name handed along will refer to different columns.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal62Column), dt760_072.VarDimVal62Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** CodDimension 
        Public Property VarDimCod63() As String
            Get
                ' Every accessor dereferences dt760_072, so it must already reference the owning
                ' table. While it is Nothing, any get or set throws NullReferenceException.
                Return Me.GetFieldString(Me(dt760_072.VarDimCod63Column), _
                        dt760_072.VarDimCod63Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(column) indexes the row by DataColumn. Writes go through SetField rather than
                ' assigning into the row directly.
                Me.SetField(Me(dt760_072.VarDimCod63Column), Value, _
                        dt760_072.VarDimCod63Column.ColumnName)
            End Set
        End Property

        '*** Dimension Value (8,          0)
        Public Property VarDimVal63() As Long
            Get
                ' Passing False makes this getter the same as VarDimVal63(False). Reads that need
                ' negative values allowed must use the overload and pass True.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal63Column), _
                        dt760_072.VarDimVal63Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no flag and does no sign check here. The Long is handed to
                ' SetField as given.
                Me.SetField(Me(dt760_072.VarDimVal63Column), Value, _
                        dt760_072.VarDimVal63Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload, so the flag only affects reads. Writes always go through the
        ''' parameterless property.
        ''' </summary>
        ReadOnly Property VarDimVal63(ByVal bolNegative As Boolean) As Long
            Get
                ' Identical to the parameterless getter except that the flag comes from the
                ' caller. For example, VarDimVal63(True) reads the same cell but hands True as the
                ' third argument, so any difference between the two results can only come from how
                ' GetFieldlong treats that flag.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal63Column), dt760_072.VarDimVal63Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** CodDimension 
        Public Property VarDimCod64() As String
            Get
                ' Code columns are read as String through GetFieldString. Only the value columns
                ' have an overload with the flag.
                Return Me.GetFieldString(Me(dt760_072.VarDimCod64Column), _
                        dt760_072.VarDimCod64Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The first argument is the cell's current contents, read through the DataRow
                ' indexer before SetField is called, so SetField receives the old value, the new
                ' Value and the column name together. If the row has been deleted, this read
                ' throws DeletedRowInaccessibleException and SetField never runs.
                Me.SetField(Me(dt760_072.VarDimCod64Column), Value, _
                        dt760_072.VarDimCod64Column.ColumnName)
            End Set
        End Property

        '*** Dimension Value (8,          0)
        Public Property VarDimVal64() As Long
            Get
                ' The column holds whole numbers of up to 8 digits, for example 99,999,999, which
                ' fits easily in a Long.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal64Column), _
                        dt760_072.VarDimVal64Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Nothing in this setter converts the Long to the column's storage type or checks
                ' it against the 8-digit width. The value reaches SetField exactly as the caller
                ' passed it.
                Me.SetField(Me(dt760_072.VarDimVal64Column), Value, _
                        dt760_072.VarDimVal64Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks between the two VarDimVal64 properties by argument count. VarDimVal64 with no
        ''' arguments binds to the read-write property above, and VarDimVal64(flag) binds here.
        ''' Because this overload is ReadOnly, an assignment such as row.VarDimVal64(True) = 5 does
        ''' not compile.
        ''' </summary>
        ReadOnly Property VarDimVal64(ByVal bolNegative As Boolean) As Long
            Get
                ' DataRow's indexer throws ArgumentException for a DataColumn that belongs to
                ' another table. This read therefore fails at once if dt760_072 points at a table
                ' other than the one holding this row.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal64Column), dt760_072.VarDimVal64Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** CodDimension 
        Public Property VarDimCod65() As String
            Get
                ' The indexer returns an Object, which is DBNull.Value for an empty cell. What the
                ' property returns in that case is decided by GetFieldString, not by anything in
                ' this accessor.
                Return Me.GetFieldString(Me(dt760_072.VarDimCod65Column), _
                        dt760_072.VarDimCod65Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Value is passed on untouched, so Nothing or an empty string reaches SetField as
                ' is. This setter adds no trimming, length check or null handling of its own.
                Me.SetField(Me(dt760_072.VarDimCod65Column), Value, _
                        dt760_072.VarDimCod65Column.ColumnName)
            End Set
        End Property

        '*** Dimension Value (8,          0)
        Public Property VarDimVal65() As Long
            Get
                ' Indexing by the DataColumn object avoids a lookup by name in the table's Columns
                ' collection on every read. The name still travels beside it as a separate
                ' argument.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal65Column), _
                        dt760_072.VarDimVal65Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The indexer read comes before SetField. If that read throws, this call leaves
                ' the row exactly as it was.
                Me.SetField(Me(dt760_072.VarDimVal65Column), Value, _
                        dt760_072.VarDimVal65Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same shape as the other flag overloads: the caller's Boolean replaces the fixed False
        ''' that the read-write getter uses for column 65.
        ''' </summary>
        ReadOnly Property VarDimVal65(ByVal bolNegative As Boolean) As Long
            Get
                ' Traced: VarDimVal65(False) sends the same three arguments as VarDimVal65 and so
                ' behaves identically. Only VarDimVal65(True) changes what GetFieldlong receives.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal65Column), dt760_072.VarDimVal65Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** CodDimension 
        Public Property VarDimCod67() As String
            Get
                ' The numbering skips 66 and continues at 67. Each accessor names bridator own column,
                ' so suffixes cannot be produced by a running counter.
                Return Me.GetFieldString(Me(dt760_072.VarDimCod67Column), _
                        dt760_072.VarDimCod67Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ColumnName is read from the column object on every call, not stored in this
                ' class. If the column is renamed in the table, the name handed to SetField
                ' follows the new name.
                Me.SetField(Me(dt760_072.VarDimCod67Column), Value, _
                        dt760_072.VarDimCod67Column.ColumnName)
            End Set
        End Property

        '*** Dimension Value (8,          0)
        Public Property VarDimVal67() As Long
            Get
                ' The property returns a Long whatever the column's storage type is. The turning
                ' of the indexer's Object into that Long is not done in this getter.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal67Column), _
                        dt760_072.VarDimVal67Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting this property twice with the same number still calls SetField both
                ' times. No comparison with the current value is made here.
                Me.SetField(Me(dt760_072.VarDimVal67Column), Value, _
                        dt760_072.VarDimVal67Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload for column 67 reads the same cell as VarDimVal67. Only the Boolean
        ''' given to GetFieldlong differs.
        ''' </summary>
        ReadOnly Property VarDimVal67(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal67Column), dt760_072.VarDimVal67Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** CodDimension 
        Public Property VarDimCod70() As String
            Get
                ' Code and value for suffix 70 live in two separate columns with two separate
                ' accessors. Writing one never touches the other through this class.
                Return Me.GetFieldString(Me(dt760_072.VarDimCod70Column), _
                        dt760_072.VarDimCod70Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Because Me(dt760_072.VarDimCod70Column) is evaluated first, a dt760_072 that is
                ' Nothing fails before any argument reaches SetField.
                Me.SetField(Me(dt760_072.VarDimCod70Column), Value, _
                        dt760_072.VarDimCod70Column.ColumnName)
            End Set
        End Property

        '*** Dimension Value (8,          0)
        Public Property VarDimVal70() As Long
            Get
                ' Each get builds its arguments fresh: the row indexer, the column object and its
                ' current name. Nothing read here is cached between calls.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal70Column), _
                        dt760_072.VarDimVal70Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.VarDimVal70Column), Value, _
                        dt760_072.VarDimVal70Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag overload for column 70. To change the stored value, assign to the
        ''' parameterless VarDimVal70.
        ''' </summary>
        ReadOnly Property VarDimVal70(ByVal bolNegative As Boolean) As Long
            Get
                ' A caller that wants negative values treated differently passes True. For
                ' example, VarDimVal70(True) and VarDimVal70 may differ on a negative cell only
                ' through GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal70Column), dt760_072.VarDimVal70Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** CodDimension 
        Public Property VarDimCod71() As String
            Get
                Return Me.GetFieldString(Me(dt760_072.VarDimCod71Column), _
                        dt760_072.VarDimCod71Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes for suffix 71 follow the same read-then-SetField order as every other
                ' setter in this class.
                Me.SetField(Me(dt760_072.VarDimCod71Column), Value, _
                        dt760_072.VarDimCod71Column.ColumnName)
            End Set
        End Property

        '*** Dimension Value (8,          0)
        Public Property VarDimVal71() As Long
            Get
                ' False here matches the default every parameterless value getter in this class
                ' passes.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal71Column), _
                        dt760_072.VarDimVal71Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.VarDimVal71Column), Value, _
                        dt760_072.VarDimVal71Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload takes only the Boolean, and with Option Strict Off a caller may pass other
        ''' types that VB converts to Boolean, where zero becomes False and any other number True.
        ''' </summary>
        ReadOnly Property VarDimVal71(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal71Column), dt760_072.VarDimVal71Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** CodDimension 
        Public Property VarDimCod73() As String
            Get
                ' Suffixes jump from 71 to 73. As with 66, each accessor names its column
                ' explicitly, so gaps need no special handling.
                Return Me.GetFieldString(Me(dt760_072.VarDimCod73Column), _
                        dt760_072.VarDimCod73Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_072.VarDimCod73Column), Value, _
                        dt760_072.VarDimCod73Column.ColumnName)
            End Set
        End Property

        '*** Dimension Value (8,          0)
        Public Property VarDimVal73() As Long
            Get
                ' The same column object is used both for the indexer and for its name, keeping
                ' the value read and the name reported in step.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal73Column), _
                        dt760_072.VarDimVal73Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_072.VarDimVal73Column), Value, _
                        dt760_072.VarDimVal73Column.ColumnName)
            End Set
        End Property

        ReadOnly Property VarDimVal73(ByVal bolNegative As Boolean) As Long
            Get
                ' Column 73's flag overload passes the argument straight through, with no default
                ' and no check.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal73Column), dt760_072.VarDimVal73Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** CodDimension 
        Public Property VarDimCod75() As String
            Get
                ' Suffix 75 follows 73. Again each pair is written out in full rather than
                ' generated.
                Return Me.GetFieldString(Me(dt760_072.VarDimCod75Column), _
                        dt760_072.VarDimCod75Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_072.VarDimCod75Column), Value, _
                        dt760_072.VarDimCod75Column.ColumnName)
            End Set
        End Property

        '*** Dimension Value (8,          0)
        Public Property VarDimVal75() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal75Column), _
                        dt760_072.VarDimVal75Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is boxed when it goes into SetField only if SetField's parameter is
                ' Object. The call site itself does no formatting.
                Me.SetField(Me(dt760_072.VarDimVal75Column), Value, _
                        dt760_072.VarDimVal75Column.ColumnName)
            End Set
        End Property

        ReadOnly Property VarDimVal75(ByVal bolNegative As Boolean) As Long
            Get
                ' Identical in form to the other overloads, so a change to how the flag is used
                ' belongs in GetFieldlong, not here.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal75Column), dt760_072.VarDimVal75Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** CodDimension 
        Public Property VarDimCod76() As String
            Get
                Return Me.GetFieldString(Me(dt760_072.VarDimCod76Column), _
                        dt760_072.VarDimCod76Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Assigning the current value back still goes through SetField, with the old and
                ' new values equal.
                Me.SetField(Me(dt760_072.VarDimCod76Column), Value, _
                        dt760_072.VarDimCod76Column.ColumnName)
            End Set
        End Property

        '*** Dimension Value (8,          0)
        Public Property VarDimVal76() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal76Column), _
                        dt760_072.VarDimVal76Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value setters for 76 and the later suffixes take no flag, so sign handling on
                ' write is never selected from this class.
                Me.SetField(Me(dt760_072.VarDimVal76Column), Value, _
                        dt760_072.VarDimVal76Column.ColumnName)
            End Set
        End Property

        ReadOnly Property VarDimVal76(ByVal bolNegative As Boolean) As Long
            Get
                ' row.VarDimVal76(True) is the only way to read column 76 with the flag set. The
                ' plain property always sends False.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal76Column), dt760_072.VarDimVal76Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** CodDimension 
        Public Property VarDimCod77() As String
            Get
                Return Me.GetFieldString(Me(dt760_072.VarDimCod77Column), _
                        dt760_072.VarDimCod77Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The column name is passed as a string beside the column object. Both come from
                ' VarDimCod77Column, so renaming one accessor's column reference renames both
                ' arguments together.
                Me.SetField(Me(dt760_072.VarDimCod77Column), Value, _
                        dt760_072.VarDimCod77Column.ColumnName)
            End Set
        End Property

        '*** Dimension Value (8,          0)
        Public Property VarDimVal77() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal77Column), _
                        dt760_072.VarDimVal77Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with the other value setters, there is no range check against the 8-digit
                ' width before SetField.
                Me.SetField(Me(dt760_072.VarDimVal77Column), Value, _
                        dt760_072.VarDimVal77Column.ColumnName)
            End Set
        End Property

        ReadOnly Property VarDimVal77(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload for 77 reads through the same indexer and therefore throws the same
                ' exceptions as the parameterless getter.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal77Column), dt760_072.VarDimVal77Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** CodDimension 
        Public Property VarDimCod78() As String
            Get
                Return Me.GetFieldString(Me(dt760_072.VarDimCod78Column), _
                        dt760_072.VarDimCod78Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setting the code for suffix 78 leaves VarDimVal78 untouched. The two are
                ' independent columns.
                Me.SetField(Me(dt760_072.VarDimCod78Column), Value, _
                        dt760_072.VarDimCod78Column.ColumnName)
            End Set
        End Property

        '*** Dimension Value (8,          0)
        Public Property VarDimVal78() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal78Column), _
                        dt760_072.VarDimVal78Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the current cell, the new Long and the column name, in that
                ' order, matching every other setter in this class.
                Me.SetField(Me(dt760_072.VarDimVal78Column), Value, _
                        dt760_072.VarDimVal78Column.ColumnName)
            End Set
        End Property

        ReadOnly Property VarDimVal78(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed as the third argument, in the same position as the literal
                ' False in the read-write getter above.
                Return Me.GetFieldlong(Me(dt760_072.VarDimVal78Column), dt760_072.VarDimVal78Column.ColumnName, bolNegative)
            End Get
        End Property

        '*** CodDimension 
        Public Property VarDimCod79() As String
            Get
                ' Suffix 79 is read as a String through GetFieldString, in the same way as every
                ' other code column in this class.
                Return Me.GetFieldString(Me(dt760_072.VarDimCod79Column), _
                        dt760_072.VarDimCod79Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This is the last accessor in the class. Its setter writes through SetField with
                ' the current cell first, like all the others.
                Me.SetField(Me(dt760_072.VarDimCod79Column), Value, _
                        dt760_072.VarDimCod79Column.ColumnName)
            End Set
        End Property

    End Class

#End Region

#End Region

End Class
