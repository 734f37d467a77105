Imports Bridator.Framework.Base.Serv_DefBase


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class ds760_355
    Inherits DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _760_355DataTable
        Inherits DataTableBase
        Implements IEnumerable
        
        ''' <summary>
        ''' ReadOnly only stops callers from replacing the table's column reference through this
        ''' property. The DataColumn it returns can still be changed: DataType, AllowDBNull,
        ''' DefaultValue and ColumnName can all be set on it. Setting DataType once rows hold
        ''' values throws.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal27Column() As DataColumn
            Get
                ' The field is returned as is, not cloned, so every call gives the same
                ' DataColumn object the table holds. Indexing a row with it skips the name
                ' lookup and still works if ColumnName changes. If the field was never
                ' assigned, the result is Nothing, and indexing a row with Nothing throws.
                Return Me.dcF55_VarDimVal27
            End Get
        End Property
        
        ''' <summary>
        ''' Each Cod accessor pairs with the Val accessor that has the same number, 28 here.
        ''' Nothing in these accessors links the two, so a code stored without bridator value, or a
        ''' value without bridator code, goes unnoticed here.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod28Column() As DataColumn
            Get
                ' Writes such as row(F55_VarDimCod28Column) = value are checked by ADO.NET when
                ' they are assigned, against the column's DataType, AllowDBNull and, for strings,
                ' MaxLength. The getter itself checks nothing.
                Return Me.dcF55_VarDimCod28
            End Get
        End Property
        
        ''' <summary>
        ''' To test whether a DataColumn obtained some other way is this one, compare it with Is. A
        ''' column in another table can have the same name and still be a different object.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal28Column() As DataColumn
            Get
                ' This column object belongs to this table only. A row from another table
                ' cannot be indexed with it, even a table in the same ds760_355 that has a
                ' column with the same name; ADO.NET throws ArgumentException.
                Return Me.dcF55_VarDimVal28
            End Get
        End Property
        
        ''' <summary>
        ''' From suffix 28 onward, each F55 pair lists its Cod accessor first and its Val accessor
        ''' directly after it, so the two members of a pair are adjacent in this file.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod29Column() As DataColumn
            Get
                ' row.Field(Of T)(F55_VarDimCod29Column), from System.Data.DataSetExtensions,
                ' turns DBNull.Value into Nothing when T is a reference or Nullable type, so that
                ' read needs no separate IsNull test. For a non-nullable value type T, a DBNull
                ' cell throws InvalidCastException.
                Return Me.dcF55_VarDimCod29
            End Get
        End Property
        
        ''' <summary>
        ''' The getter only reads a field. Calling it once per row inside a loop costs about the
        ''' same as keeping the column in a local variable.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal29Column() As DataColumn
            Get
                ' row(F55_VarDimVal29Column, DataRowVersion.Original) reads the value as it was
                ' before the last edit. A row that was added and not yet accepted has no Original
                ' version, and that read throws VersionNotFoundException.
                Return Me.dcF55_VarDimVal29
            End Get
        End Property
        
        ''' <summary>
        ''' Every suffix from 28 to 34 has both a Cod and a Val accessor here, so a loop over that
        ''' range finds no gap.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod30Column() As DataColumn
            Get
                ' To clear this cell, assign DBNull.Value. If AllowDBNull is False on the returned
                ' column, ADO.NET rejects that assignment with NoNullAllowedException.
                Return Me.dcF55_VarDimCod30
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Compute takes column names as text, so a total over rows needs the ColumnName
        ''' rather than the column object, as in Compute("Sum(" &amp;
        ''' F55_VarDimVal30Column.ColumnName &amp; ")", "").
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal30Column() As DataColumn
            Get
                ' When no row matches the filter, Compute returns DBNull.Value rather than 0. Its
                ' result therefore needs the same null check as a single cell.
                Return Me.dcF55_VarDimVal30
            End Get
        End Property
        
        ''' <summary>
        ''' Sort and RowFilter strings on a DataView also name columns as text. Renaming this column
        ''' breaks those strings, while code that goes through this accessor keeps working.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod31Column() As DataColumn
            Get
                ' The ColumnChanging and ColumnChanged events pass e.Column. Comparing it with Is
                ' against this result picks out edits to this cell without matching on names.
                Return Me.dcF55_VarDimCod31
            End Get
        End Property
        
        ''' <summary>
        ''' A write through this column moves a row from Unchanged to Modified. AcceptChanges on the
        ''' row or the table returns it to Unchanged and drops the old value held as the Original
        ''' version.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal31Column() As DataColumn
            Get
                ' SetColumnError and GetColumnError on a row take this same object, so an error
                ' message stays tied to the cell even after the column is renamed.
                Return Me.dcF55_VarDimVal31
            End Get
        End Property
        
        ''' <summary>
        ''' If Expression is set on the returned column, the cell is computed from other columns,
        ''' and a write through this accessor throws.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod32Column() As DataColumn
            Get
                ' With ReadOnly set True on the returned column, writing to a row that is already
                ' in the table throws ReadOnlyException. A row from NewRow that has not been added
                ' yet can still take a value.
                Return Me.dcF55_VarDimCod32
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal gives this column's position in ItemArray at the moment of the call. Removing an
        ''' earlier column shifts that position, while the object returned here stays the same.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal32Column() As DataColumn
            Get
                ' On a row whose RowState is Deleted, reading through this column throws
                ' DeletedRowInaccessibleException unless DataRowVersion.Original is passed.
                Return Me.dcF55_VarDimVal32
            End Get
        End Property
        
        ''' <summary>
        ''' A row from NewRow stays detached until Rows.Add, yet it already accepts reads and writes
        ''' through this column, because the column belongs to the table that created the row.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod33Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod33
            End Get
        End Property
        
        ''' <summary>
        ''' If Unique is set True on the returned column, Rows.Add throws ConstraintException on a
        ''' duplicate value for as long as EnforceConstraints on the data set is True.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal33Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal33
            End Get
        End Property
        
        ''' <summary>
        ''' DefaultValue, when set on the returned column, fills the cell each time NewRow builds a
        ''' row. Changing it later leaves existing rows as they are.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod34Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod34
            End Get
        End Property
        
        ''' <summary>
        ''' ColumnMapping set to MappingType.Hidden keeps this column out of WriteXml output. The
        ''' accessor still returns the column, and rows can still be indexed with it.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal34Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal34
            End Get
        End Property
        
        ''' <summary>
        ''' The numbering jumps from 34 to 37. A loop that builds names such as "F55_VarDimCod"
        ''' &amp; n for n = 27 To 99 reaches 35 and 36, which have no accessor here. The same
        ''' happens at 43 to 45, 51, 54, 66, 68, 69, 72, 74, 83, 84 and 87.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod37Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod37
            End Get
        End Property
        
        ''' <summary>
        ''' DataSet.Merge matches columns by ColumnName, not by object. After a rename through this
        ''' accessor, a merge can add the incoming column as a new one instead of filling this one.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal37Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal37
            End Get
        End Property
        
        ''' <summary>
        ''' Suffixes 37 and 38 are adjacent, and 39 has no accessor. In file order, the two filler
        ''' columns below stand where 39 would be.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod38Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod38
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal38Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal38
            End Get
        End Property
        
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                ' Filler columns sit between numbered pairs, here between 38 and 40. They have
                ' their own count, 01 to 06, which does not follow the pair numbers.
                Return Me.dcFiller01
            End Get
        End Property
        
        ''' <summary>
        ''' The same placement repeats further down. Filler03 and Filler04 stand where 54 would be,
        ''' between 53 and 55, and Filler05 and Filler06 stand where 66 would be, between 65 and 67.
        ''' </summary>
        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property
        
        ''' <summary>
        ''' DataAdapter.Fill writes source data into columns by matching names against ColumnName,
        ''' so it does not go through these accessors. A rename breaks that match unless a mapping
        ''' is added.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod40Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod40
            End Get
        End Property
        
        ''' <summary>
        ''' The table returned by GetChanges holds its own column objects, so this accessor cannot
        ''' index its rows. Look the column up by name in that table's Columns instead.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal40Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal40
            End Get
        End Property
        
        ''' <summary>
        ''' Columns.IndexOf(F55_VarDimCod41Column) returns -1 once the column has been removed. This
        ''' tells a detached column from an attached one before it is used on a row.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod41Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod41
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable is safe for concurrent reads only. Writes through this column from more than
        ''' one thread need locking outside the table.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal41Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal41
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod42Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod42
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal42Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal42
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning ItemArray sets every cell by position. The value meant for this column must
        ''' sit at index F55_VarDimCod46Column.Ordinal, not at the accessor's place in this file.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod46Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod46
            End Get
        End Property
        
        ''' <summary>
        ''' Caption may differ from ColumnName. String lookups in Columns go by ColumnName only,
        ''' never by Caption.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal46Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal46
            End Get
        End Property
        
        ''' <summary>
        ''' Columns(name) returns Nothing when no column has that name, while this accessor returns
        ''' the field. Code that moves from one to the other must handle Nothing on the name path.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod47Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod47
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal47Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal47
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning a value of another type makes ADO.NET try to convert it to the column's
        ''' DataType. A value that cannot be converted throws ArgumentException.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod48Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod48
            End Get
        End Property
        
        ''' <summary>
        ''' DBNull.Value is a single shared object, so both IsDBNull(x) and x Is DBNull.Value detect
        ''' an empty cell read through this column.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal48Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal48
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Select also takes its filter as text, so it goes by ColumnName. The rows it
        ''' returns can then be indexed directly with this accessor.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod49Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod49
            End Get
        End Property
        
        ''' <summary>
        ''' A DataRelation built on this column ties rows together by value. While the relation
        ''' exists, removing the column from Columns throws ArgumentException.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal49Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal49
            End Get
        End Property
        
        ''' <summary>
        ''' Example: with Val50 = 200 in one row and DBNull in another, Compute with Sum over both
        ''' rows gives 200, because aggregates skip null cells. Adding the two cells one by one with
        ''' CDec throws at the second row.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod50Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod50
            End Get
        End Property
        
        ''' <summary>
        ''' If the returned column is placed in PrimaryKey, Rows.Find looks rows up by its value,
        ''' and ADO.NET sets AllowDBNull to False and Unique to True on it.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal50Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal50
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod52Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod52
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal52Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal52
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod53Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod53
            End Get
        End Property
        
        ''' <summary>
        ''' Clear on the table removes all rows but keeps the columns, so the object returned here
        ''' stays attached and works on rows added afterwards.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal53Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal53
            End Get
        End Property
        
        Public ReadOnly Property Filler03Column() As DataColumn
            Get
                ' Nothing in the getter treats filler columns differently from numbered ones. They
                ' are returned and indexed the same way.
                Return Me.dcFiller03
            End Get
        End Property
        
        Public ReadOnly Property Filler04Column() As DataColumn
            Get
                Return Me.dcFiller04
            End Get
        End Property
        
        ''' <summary>
        ''' Pairs 55 to 65 form the longest unbroken run of F55 suffixes in this file: eleven pairs,
        ''' each with both accessors.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod55Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod55
            End Get
        End Property
        
        ''' <summary>
        ''' ImportRow copies values by ColumnName, not by column object. If the source table has no
        ''' column with this name, the copied row gets no value from it in this cell.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal55Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal55
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod56Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod56
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal56Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal56
            End Get
        End Property
        
        ''' <summary>
        ''' Namespace and Prefix on the returned column affect XML output only. They do not change
        ''' how the row indexer finds the column.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod57Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod57
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal57Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal57
            End Get
        End Property
        
        ''' <summary>
        ''' WriteXml writes this cell as an element named after ColumnName, and leaves the element
        ''' out when the cell holds DBNull.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod58Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod58
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal58Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal58
            End Get
        End Property
        
        ''' <summary>
        ''' ReadXml fills cells by element name, so XML written before a rename does not reach this
        ''' column afterwards.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod59Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod59
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal59Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal59
            End Get
        End Property
        
        ''' <summary>
        ''' RejectChanges on a Modified row puts the Original value back in this cell. On an Added
        ''' row, RejectChanges removes the row from the table.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod60Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod60
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal60Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal60
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod61Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod61
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal61Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal61
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod62Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod62
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Remove detaches a row at once, while row.Delete only marks it Deleted until
        ''' AcceptChanges. Reads through this column behave differently in each case.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal62Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal62
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod63Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod63
            End Get
        End Property
        
        ''' <summary>
        ''' row.HasVersion(DataRowVersion.Original) tells, before the read, whether reading the
        ''' Original version through this column will succeed.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal63Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal63
            End Get
        End Property
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit, a write through this column is held as the Proposed
        ''' version, and constraint checks wait until EndEdit. CancelEdit drops the write.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod64Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod64
            End Get
        End Property
        
        ''' <summary>
        ''' Equals on two cells read through this column compares the boxed values.
        ''' DBNull.Value.Equals(DBNull.Value) is True, so two empty cells count as equal.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal64Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal64
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod65Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod65
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal65Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal65
            End Get
        End Property
        
        Public ReadOnly Property Filler05Column() As DataColumn
            Get
                Return Me.dcFiller05
            End Get
        End Property
        
        Public ReadOnly Property Filler06Column() As DataColumn
            Get
                Return Me.dcFiller06
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 67 is followed in the file by 70. F55 has no pair for 68 or 69, and the only
        ''' accessor here with suffix 69 is in the F31 group further down.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod67Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod67
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal67Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal67
            End Get
        End Property
        
        ''' <summary>
        ''' F55 suffixes 70 and 71 reuse numbers that F31 also uses below. The prefix, not the
        ''' number, tells the columns apart.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod70Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod70
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal70Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal70
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod71Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod71
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal71Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal71
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod73Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod73
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal73Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal73
            End Get
        End Property
        
        ''' <summary>
        ''' Suffixes 75 to 82 run without a gap, eight pairs, before the file jumps to 85.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod75Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod75
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal75Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal75
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod76Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod76
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal76Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal76
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod77Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod77
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal77Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal77
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod78Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod78
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal78Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal78
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod79Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod79
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal79Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal79
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod80Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod80
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal80Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal80
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod81Column() As DataColumn
            Get
                ' AllowDBNull can be changed on the returned column, but setting it to False
                ' throws DataException if any row already holds DBNull in this cell.
                Return Me.dcF55_VarDimCod81
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal81Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal81
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod82Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod82
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal82Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal82
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod85Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod85
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal85Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal85
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod99Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod99
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 99 is not the last F55 pair. The pairs 86, 88, 89 and 91 come further down,
        ''' after the F140 block.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal99Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal99
            End Get
        End Property
        
        ''' <summary>
        ''' This is a single plain column. The accessor does not compute it from the F55 Val
        ''' columns and does not flag a mismatch with them.
        ''' </summary>
        Public ReadOnly Property F55_AltreVarDimTOTColumn() As DataColumn
            Get
                Return Me.dcF55_AltreVarDimTOT
            End Get
        End Property
        
        ''' <summary>
        ''' Like F55_AltreVarDimTOT, this only returns the column. It does not derive or check a
        ''' total.
        ''' </summary>
        Public ReadOnly Property F56_VarDimTOTColumn() As DataColumn
            Get
                Return Me.dcF56_VarDimTOT
            End Get
        End Property
        
        ''' <summary>
        ''' Like the total columns above, this getter returns a stored column and computes nothing
        ''' from other cells.
        ''' </summary>
        Public ReadOnly Property F57_SommaAlgColumn() As DataColumn
            Get
                Return Me.dcF57_SommaAlg
            End Get
        End Property
        
        ''' <summary>
        ''' F58 lists its parts c1, c2 and c3 in order before TOT. This lowercase c with an
        ''' underscore before it differs from the C1 style of F68, F70 and F73, so one name pattern
        ''' cannot serve both.
        ''' </summary>
        Public ReadOnly Property F58_ReddPart_c1Column() As DataColumn
            Get
                Return Me.dcF58_ReddPart_c1
            End Get
        End Property
        
        Public ReadOnly Property F58_ReddPart_c2Column() As DataColumn
            Get
                Return Me.dcF58_ReddPart_c2
            End Get
        End Property
        
        Public ReadOnly Property F58_ReddPart_c3Column() As DataColumn
            Get
                Return Me.dcF58_ReddPart_c3
            End Get
        End Property
        
        ''' <summary>
        ''' TOT comes after c1 to c3 but holds only what was stored in it. For example, with c1
        ''' = 100, c2 = 50 and c3 = 0, this accessor does not make TOT read 150.
        ''' </summary>
        Public ReadOnly Property F58_ReddPart_TOTColumn() As DataColumn
            Get
                Return Me.dcF58_ReddPart_TOT
            End Get
        End Property
        
        Public ReadOnly Property F59_PerdPart_c1Column() As DataColumn
            Get
                Return Me.dcF59_PerdPart_c1
            End Get
        End Property
        
        Public ReadOnly Property F59_PerdPart_c2Column() As DataColumn
            Get
                Return Me.dcF59_PerdPart_c2
            End Get
        End Property
        
        ''' <summary>
        ''' F59 has two parts, c1 and c2, while F58 has three. Code shared between the two
        ''' groups cannot assume a c3 here.
        ''' </summary>
        Public ReadOnly Property F59_PerdPart_TOTColumn() As DataColumn
            Get
                Return Me.dcF59_PerdPart_TOT
            End Get
        End Property
        
        Public ReadOnly Property F60_PerditeNoCompColumn() As DataColumn
            Get
                Return Me.dcF60_PerditeNoComp
            End Get
        End Property
        
        ''' <summary>
        ''' For both F60_ReddLordo and F61_ErogLib, only a c2 column has an accessor; neither
        ''' has a c1.
        ''' </summary>
        Public ReadOnly Property F60_ReddLordo_c2Column() As DataColumn
            Get
                Return Me.dcF60_ReddLordo_c2
            End Get
        End Property
        
        Public ReadOnly Property F61_ErogLib_c2Column() As DataColumn
            Get
                Return Me.dcF61_ErogLib_c2
            End Get
        End Property
        
        Public ReadOnly Property F63_RedditoColumn() As DataColumn
            Get
                Return Me.dcF63_Reddito
            End Get
        End Property
        
        Public ReadOnly Property F65_AgevACEColumn() As DataColumn
            Get
                Return Me.dcF65_AgevACE
            End Get
        End Property
        
        ''' <summary>
        ''' F66 and F67 each have three parts, c1 to c3, and, unlike F58 and F59, no TOT accessor.
        ''' </summary>
        Public ReadOnly Property F66_ReddTrust_c1Column() As DataColumn
            Get
                Return Me.dcF66_ReddTrust_c1
            End Get
        End Property
        
        Public ReadOnly Property F66_ReddTrust_c2Column() As DataColumn
            Get
                Return Me.dcF66_ReddTrust_c2
            End Get
        End Property
        
        Public ReadOnly Property F66_ReddTrust_c3Column() As DataColumn
            Get
                Return Me.dcF66_ReddTrust_c3
            End Get
        End Property
        
        Public ReadOnly Property F67_PerdPrecTrust_c1Column() As DataColumn
            Get
                Return Me.dcF67_PerdPrecTrust_c1
            End Get
        End Property
        
        ''' <summary>
        ''' F66 and F67 share the c1 to c3 shape, so one index loop can walk both groups by changing
        ''' only the prefix.
        ''' </summary>
        Public ReadOnly Property F67_PerdPrecTrust_c2Column() As DataColumn
            Get
                Return Me.dcF67_PerdPrecTrust_c2
            End Get
        End Property
        
        Public ReadOnly Property F67_PerdPrecTrust_c3Column() As DataColumn
            Get
                Return Me.dcF67_PerdPrecTrust_c3
            End Get
        End Property
        
        ''' <summary>
        ''' F68_Situazione is the only F68 accessor without the AV_ prefix and the C1 ending. The
        ''' eight AV_ accessors after it each end in C1.
        ''' </summary>
        Public ReadOnly Property F68_SituazioneColumn() As DataColumn
            Get
                Return Me.dcF68_Situazione
            End Get
        End Property
        
        Public ReadOnly Property F68_AV_CreFondC1Column() As DataColumn
            Get
                Return Me.dcF68_AV_CreFondC1
            End Get
        End Property
        
        Public ReadOnly Property F68_AV_CreEsteroC1Column() As DataColumn
            Get
                Return Me.dcF68_AV_CreEsteroC1
            End Get
        End Property
        
        Public ReadOnly Property F68_AV_CreAltriC1Column() As DataColumn
            Get
                Return Me.dcF68_AV_CreAltriC1
            End Get
        End Property
        
        Public ReadOnly Property F68_AV_RitC1Column() As DataColumn
            Get
                Return Me.dcF68_AV_RitC1
            End Get
        End Property
        
        Public ReadOnly Property F68_AV_EccTrasC1Column() As DataColumn
            Get
                Return Me.dcF68_AV_EccTrasC1
            End Get
        End Property
        
        Public ReadOnly Property F68_AV_AccTrasC1Column() As DataColumn
            Get
                Return Me.dcF68_AV_AccTrasC1
            End Get
        End Property
        
        Public ReadOnly Property F68_AV_ImpEstereC1Column() As DataColumn
            Get
                Return Me.dcF68_AV_ImpEstereC1
            End Get
        End Property
        
        Public ReadOnly Property F68_AV_ImpSostC1Column() As DataColumn
            Get
                Return Me.dcF68_AV_ImpSostC1
            End Get
        End Property
        
        ''' <summary>
        ''' F70 has C1 and C2, F72 has only C2, F73 has C1 and C2, and F71 is a single column.
        ''' </summary>
        Public ReadOnly Property F70_ProventiC1Column() As DataColumn
            Get
                Return Me.dcF70_ProventiC1
            End Get
        End Property
        
        Public ReadOnly Property F70_ProventiC2Column() As DataColumn
            Get
                Return Me.dcF70_ProventiC2
            End Get
        End Property
        
        Public ReadOnly Property F71_PlusvPatrColumn() As DataColumn
            Get
                Return Me.dcF71_PlusvPatr
            End Get
        End Property
        
        Public ReadOnly Property F72_PerdScomC2Column() As DataColumn
            Get
                Return Me.dcF72_PerdScomC2
            End Get
        End Property
        
        ''' <summary>
        ''' F130 further down also has a ReddImp column, so the form number is needed to tell
        ''' F73_ReddImpC1 and F73_ReddImpC2 apart from F130_ReddImp.
        ''' </summary>
        Public ReadOnly Property F73_ReddImpC1Column() As DataColumn
            Get
                Return Me.dcF73_ReddImpC1
            End Get
        End Property
        
        Public ReadOnly Property F73_ReddImpC2Column() As DataColumn
            Get
                Return Me.dcF73_ReddImpC2
            End Get
        End Property
        
        ''' <summary>
        ''' The property name without bridator trailing "Column" is not shown to match the
        ''' DataColumn's ColumnName. Columns("F96") depends on that name, while this accessor
        ''' does not.
        ''' </summary>
        Public ReadOnly Property F96Column() As DataColumn
            Get
                Return Me.dcF96
            End Get
        End Property
        
        Public ReadOnly Property F97Column() As DataColumn
            Get
                Return Me.dcF97
            End Get
        End Property
        
        ''' <summary>
        ''' F98 is split into c1 to c4 with no separate total accessor, unlike F58 and F59.
        ''' </summary>
        Public ReadOnly Property F98_c1Column() As DataColumn
            Get
                Return Me.dcF98_c1
            End Get
        End Property
        
        Public ReadOnly Property F98_c2Column() As DataColumn
            Get
                Return Me.dcF98_c2
            End Get
        End Property
        
        Public ReadOnly Property F98_c3Column() As DataColumn
            Get
                Return Me.dcF98_c3
            End Get
        End Property
        
        Public ReadOnly Property F98_c4Column() As DataColumn
            Get
                ' F98 has four parts, one more than F58 or F66. A loop For i = 1 To 4 over "F98_c"
                ' & i covers each accessor name without its Column ending.
                Return Me.dcF98_c4
            End Get
        End Property
        
        ''' <summary>
        ''' The slots here are lettered A to D rather than numbered. Each CodX goes with the
        ''' ImpX of the same letter and form number; for example, F99CodB pairs with F99ImpB.
        ''' </summary>
        Public ReadOnly Property F99CodAColumn() As DataColumn
            Get
                Return Me.dcF99CodA
            End Get
        End Property
        
        ''' <summary>
        ''' An empty amount cell read through row(F99ImpAColumn) returns DBNull.Value, not
        ''' Nothing and not zero. CDec or DirectCast on that value throws, so check row.IsNull
        ''' with this column before converting.
        ''' </summary>
        Public ReadOnly Property F99ImpAColumn() As DataColumn
            Get
                Return Me.dcF99ImpA
            End Get
        End Property
        
        Public ReadOnly Property F99CodBColumn() As DataColumn
            Get
                ' The letter pairs Cod with Imp, but nothing here keeps slots filled in order:
                ' ImpC can hold a value while ImpA is DBNull.
                Return Me.dcF99CodB
            End Get
        End Property
        
        Public ReadOnly Property F99ImpBColumn() As DataColumn
            Get
                ' Example: with ImpA = 100, ImpB = DBNull, ImpC = 25 and ImpD = DBNull, testing
                ' each cell with row.IsNull before adding gives 125. A plain CDec over all four
                ' stops with an exception at ImpB.
                Return Me.dcF99ImpB
            End Get
        End Property
        
        Public ReadOnly Property F99CodCColumn() As DataColumn
            Get
                Return Me.dcF99CodC
            End Get
        End Property
        
        Public ReadOnly Property F99ImpCColumn() As DataColumn
            Get
                Return Me.dcF99ImpC
            End Get
        End Property
        
        Public ReadOnly Property F99CodDColumn() As DataColumn
            Get
                Return Me.dcF99CodD
            End Get
        End Property
        
        Public ReadOnly Property F99ImpDColumn() As DataColumn
            Get
                Return Me.dcF99ImpD
            End Get
        End Property
        
        ''' <summary>
        ''' F99Column is separate from the four lettered slots above it. The accessor does not
        ''' sum or check them, so reading it says nothing about whether it matches ImpA to ImpD.
        ''' </summary>
        Public ReadOnly Property F99Column() As DataColumn
            Get
                Return Me.dcF99
            End Get
        End Property
        
        Public ReadOnly Property F100CodAColumn() As DataColumn
            Get
                ' F100 repeats the F99 shape, four lettered Cod/Imp pairs followed by one
                ' unlettered column, and F102 and F103 repeat it again.
                Return Me.dcF100CodA
            End Get
        End Property
        
        Public ReadOnly Property F100ImpAColumn() As DataColumn
            Get
                Return Me.dcF100ImpA
            End Get
        End Property
        
        ''' <summary>
        ''' The letter order A, B, C, D is the same in each lettered group here (F99, F100, F102 and
        ''' F103), with each Cod directly before its Imp.
        ''' </summary>
        Public ReadOnly Property F100CodBColumn() As DataColumn
            Get
                Return Me.dcF100CodB
            End Get
        End Property
        
        Public ReadOnly Property F100ImpBColumn() As DataColumn
            Get
                Return Me.dcF100ImpB
            End Get
        End Property
        
        Public ReadOnly Property F100CodCColumn() As DataColumn
            Get
                Return Me.dcF100CodC
            End Get
        End Property
        
        Public ReadOnly Property F100ImpCColumn() As DataColumn
            Get
                Return Me.dcF100ImpC
            End Get
        End Property
        
        Public ReadOnly Property F100CodDColumn() As DataColumn
            Get
                Return Me.dcF100CodD
            End Get
        End Property
        
        Public ReadOnly Property F100ImpDColumn() As DataColumn
            Get
                Return Me.dcF100ImpD
            End Get
        End Property
        
        Public ReadOnly Property F100Column() As DataColumn
            Get
                Return Me.dcF100
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike F99, F100, F102 and F103, F101 has no lettered Cod/Imp slots, only this
        ''' single column.
        ''' </summary>
        Public ReadOnly Property F101Column() As DataColumn
            Get
                Return Me.dcF101
            End Get
        End Property
        
        Public ReadOnly Property F102CodAColumn() As DataColumn
            Get
                Return Me.dcF102CodA
            End Get
        End Property
        
        Public ReadOnly Property F102ImpAColumn() As DataColumn
            Get
                Return Me.dcF102ImpA
            End Get
        End Property
        
        Public ReadOnly Property F102CodBColumn() As DataColumn
            Get
                Return Me.dcF102CodB
            End Get
        End Property
        
        Public ReadOnly Property F102ImpBColumn() As DataColumn
            Get
                Return Me.dcF102ImpB
            End Get
        End Property
        
        Public ReadOnly Property F102CodCColumn() As DataColumn
            Get
                Return Me.dcF102CodC
            End Get
        End Property
        
        Public ReadOnly Property F102ImpCColumn() As DataColumn
            Get
                Return Me.dcF102ImpC
            End Get
        End Property
        
        Public ReadOnly Property F102CodDColumn() As DataColumn
            Get
                Return Me.dcF102CodD
            End Get
        End Property
        
        Public ReadOnly Property F102ImpDColumn() As DataColumn
            Get
                Return Me.dcF102ImpD
            End Get
        End Property
        
        Public ReadOnly Property F102Column() As DataColumn
            Get
                Return Me.dcF102
            End Get
        End Property
        
        Public ReadOnly Property F103CodAColumn() As DataColumn
            Get
                Return Me.dcF103CodA
            End Get
        End Property
        
        Public ReadOnly Property F103ImpAColumn() As DataColumn
            Get
                Return Me.dcF103ImpA
            End Get
        End Property
        
        Public ReadOnly Property F103CodBColumn() As DataColumn
            Get
                Return Me.dcF103CodB
            End Get
        End Property
        
        Public ReadOnly Property F103ImpBColumn() As DataColumn
            Get
                Return Me.dcF103ImpB
            End Get
        End Property
        
        Public ReadOnly Property F103CodCColumn() As DataColumn
            Get
                Return Me.dcF103CodC
            End Get
        End Property
        
        Public ReadOnly Property F103ImpCColumn() As DataColumn
            Get
                Return Me.dcF103ImpC
            End Get
        End Property
        
        Public ReadOnly Property F103CodDColumn() As DataColumn
            Get
                Return Me.dcF103CodD
            End Get
        End Property
        
        Public ReadOnly Property F103ImpDColumn() As DataColumn
            Get
                Return Me.dcF103ImpD
            End Get
        End Property
        
        Public ReadOnly Property F103Column() As DataColumn
            Get
                Return Me.dcF103
            End Get
        End Property
        
        ''' <summary>
        ''' F96, F97, F104 and F105 are single columns, with no parts or lettered slots in this
        ''' file.
        ''' </summary>
        Public ReadOnly Property F104Column() As DataColumn
            Get
                Return Me.dcF104
            End Get
        End Property
        
        Public ReadOnly Property F105Column() As DataColumn
            Get
                Return Me.dcF105
            End Get
        End Property
        
        ''' <summary>
        ''' In the F118 group, only c1 and c2 carry the _Tot suffix, and c3 to c6 do not. A name
        ''' built as "F118_c" &amp; n &amp; "_Tot" therefore matches only n = 1 and n = 2.
        ''' </summary>
        Public ReadOnly Property F118_c1_TotColumn() As DataColumn
            Get
                Return Me.dcF118_c1_Tot
            End Get
        End Property
        
        Public ReadOnly Property F118_c2_TotColumn() As DataColumn
            Get
                Return Me.dcF118_c2_Tot
            End Get
        End Property
        
        Public ReadOnly Property F118_c3Column() As DataColumn
            Get
                Return Me.dcF118_c3
            End Get
        End Property
        
        Public ReadOnly Property F118_c4Column() As DataColumn
            Get
                Return Me.dcF118_c4
            End Get
        End Property
        
        Public ReadOnly Property F118_c5Column() As DataColumn
            Get
                Return Me.dcF118_c5
            End Get
        End Property
        
        Public ReadOnly Property F118_c6Column() As DataColumn
            Get
                Return Me.dcF118_c6
            End Get
        End Property
        
        ''' <summary>
        ''' F119 and F120 each run from c1 to c7 with no _Tot suffix on any part. This differs
        ''' from F118, which stops at c6.
        ''' </summary>
        Public ReadOnly Property F119_c1Column() As DataColumn
            Get
                Return Me.dcF119_c1
            End Get
        End Property
        
        Public ReadOnly Property F119_c2Column() As DataColumn
            Get
                Return Me.dcF119_c2
            End Get
        End Property
        
        Public ReadOnly Property F119_c3Column() As DataColumn
            Get
                Return Me.dcF119_c3
            End Get
        End Property
        
        Public ReadOnly Property F119_c4Column() As DataColumn
            Get
                Return Me.dcF119_c4
            End Get
        End Property
        
        Public ReadOnly Property F119_c5Column() As DataColumn
            Get
                Return Me.dcF119_c5
            End Get
        End Property
        
        Public ReadOnly Property F119_c6Column() As DataColumn
            Get
                Return Me.dcF119_c6
            End Get
        End Property
        
        Public ReadOnly Property F119_c7Column() As DataColumn
            Get
                Return Me.dcF119_c7
            End Get
        End Property
        
        ''' <summary>
        ''' F120 matches F119 part for part, c1 to c7, so code for one can reuse the same index
        ''' range for the other.
        ''' </summary>
        Public ReadOnly Property F120_c1Column() As DataColumn
            Get
                Return Me.dcF120_c1
            End Get
        End Property
        
        Public ReadOnly Property F120_c2Column() As DataColumn
            Get
                Return Me.dcF120_c2
            End Get
        End Property
        
        Public ReadOnly Property F120_c3Column() As DataColumn
            Get
                Return Me.dcF120_c3
            End Get
        End Property
        
        Public ReadOnly Property F120_c4Column() As DataColumn
            Get
                Return Me.dcF120_c4
            End Get
        End Property
        
        Public ReadOnly Property F120_c5Column() As DataColumn
            Get
                Return Me.dcF120_c5
            End Get
        End Property
        
        Public ReadOnly Property F120_c6Column() As DataColumn
            Get
                Return Me.dcF120_c6
            End Get
        End Property
        
        Public ReadOnly Property F120_c7Column() As DataColumn
            Get
                Return Me.dcF120_c7
            End Get
        End Property
        
        ''' <summary>
        ''' F121 and bridator Att set each come as NoTras, Tras and an unsuffixed column. The
        ''' unsuffixed Att name has no underscore before Att (F121Att), but the parts do
        ''' (F121_NoTrasAtt, F121_TrasAtt), so built names must follow each spelling.
        ''' </summary>
        Public ReadOnly Property F121_NoTrasColumn() As DataColumn
            Get
                Return Me.dcF121_NoTras
            End Get
        End Property
        
        Public ReadOnly Property F121_TrasColumn() As DataColumn
            Get
                Return Me.dcF121_Tras
            End Get
        End Property
        
        Public ReadOnly Property F121Column() As DataColumn
            Get
                ' F121 and F121Att are the unsuffixed columns of their sets. Nothing in these
                ' accessors adds NoTras and Tras into them.
                Return Me.dcF121
            End Get
        End Property
        
        Public ReadOnly Property F121_NoTrasAttColumn() As DataColumn
            Get
                Return Me.dcF121_NoTrasAtt
            End Get
        End Property
        
        Public ReadOnly Property F121_TrasAttColumn() As DataColumn
            Get
                Return Me.dcF121_TrasAtt
            End Get
        End Property
        
        Public ReadOnly Property F121AttColumn() As DataColumn
            Get
                Return Me.dcF121Att
            End Get
        End Property
        
        ''' <summary>
        ''' F122 has four separate columns here, ROLRes, IntPass, IntPassDed and Ecc. None of their
        ''' accessors derives a value from another.
        ''' </summary>
        Public ReadOnly Property F122_ROLResColumn() As DataColumn
            Get
                Return Me.dcF122_ROLRes
            End Get
        End Property
        
        Public ReadOnly Property F122_IntPassColumn() As DataColumn
            Get
                Return Me.dcF122_IntPass
            End Get
        End Property
        
        ''' <summary>
        ''' IntPass and IntPassDed are separate columns. Reading one gives no information about
        ''' the other.
        ''' </summary>
        Public ReadOnly Property F122_IntPassDedColumn() As DataColumn
            Get
                Return Me.dcF122_IntPassDed
            End Get
        End Property
        
        Public ReadOnly Property F122_EccColumn() As DataColumn
            Get
                Return Me.dcF122_Ecc
            End Get
        End Property
        
        ''' <summary>
        ''' The _1 set sits under F123 and the _2 set under F124. No accessor here returns an
        ''' F123 column ending in _2 or an F124 column ending in _1.
        ''' </summary>
        Public ReadOnly Property F123_Interpello_1Column() As DataColumn
            Get
                Return Me.dcF123_Interpello_1
            End Get
        End Property
        
        Public ReadOnly Property F123_CompDedotti_1Column() As DataColumn
            Get
                Return Me.dcF123_CompDedotti_1
            End Get
        End Property
        
        Public ReadOnly Property F123_CredInAzioni_1Column() As DataColumn
            Get
                Return Me.dcF123_CredInAzioni_1
            End Get
        End Property
        
        Public ReadOnly Property F123_CredInStrum_1Column() As DataColumn
            Get
                Return Me.dcF123_CredInStrum_1
            End Get
        End Property
        
        ''' <summary>
        ''' The four base names are the same in both sets, so a name can be built from the base plus
        ''' "_1" under F123 or "_2" under F124.
        ''' </summary>
        Public ReadOnly Property F124_Interpello_2Column() As DataColumn
            Get
                Return Me.dcF124_Interpello_2
            End Get
        End Property
        
        Public ReadOnly Property F124_CompDedotti_2Column() As DataColumn
            Get
                Return Me.dcF124_CompDedotti_2
            End Get
        End Property
        
        Public ReadOnly Property F124_CredInAzioni_2Column() As DataColumn
            Get
                Return Me.dcF124_CredInAzioni_2
            End Get
        End Property
        
        Public ReadOnly Property F124_CredInStrum_2Column() As DataColumn
            Get
                Return Me.dcF124_CredInStrum_2
            End Get
        End Property
        
        ''' <summary>
        ''' F130 mixes single values with a run of five period columns. Its accessors whose names
        ''' contain Cod are spread around that run rather than grouped together.
        ''' </summary>
        Public ReadOnly Property F130_Art167Column() As DataColumn
            Get
                Return Me.dcF130_Art167
            End Get
        End Property
        
        Public ReadOnly Property F130_CodIdEstColumn() As DataColumn
            Get
                Return Me.dcF130_CodIdEst
            End Get
        End Property
        
        Public ReadOnly Property F130_CodEstColumn() As DataColumn
            Get
                Return Me.dcF130_CodEst
            End Get
        End Property
        
        ''' <summary>
        ''' The period accessors run from 5 down to 1. Property order in this file has no effect
        ''' on column ordinals, which follow the order the columns were added to Columns.
        ''' Positional access such as ItemArray(i) therefore cannot be inferred from here.
        ''' </summary>
        Public ReadOnly Property F130_Periodo5Column() As DataColumn
            Get
                Return Me.dcF130_Periodo5
            End Get
        End Property
        
        Public ReadOnly Property F130_Periodo4Column() As DataColumn
            Get
                Return Me.dcF130_Periodo4
            End Get
        End Property
        
        Public ReadOnly Property F130_Periodo3Column() As DataColumn
            Get
                Return Me.dcF130_Periodo3
            End Get
        End Property
        
        Public ReadOnly Property F130_Periodo2Column() As DataColumn
            Get
                Return Me.dcF130_Periodo2
            End Get
        End Property
        
        Public ReadOnly Property F130_Periodo1Column() As DataColumn
            Get
                ' A loop For i = 5 To 1 Step -1 over "F130_Periodo" & i visits the period
                ' accessors in file order; For i = 1 To 5 visits them in reverse.
                Return Me.dcF130_Periodo1
            End Get
        End Property
        
        ''' <summary>
        ''' Four F130 names start with PerdNetta (PerdNetta, PerdNettaRic, PerdNettaRes and
        ''' PerdNettaResTr), so a prefix match on "F130_PerdNetta" finds all four. F130_ReddImp sits
        ''' between them in file order.
        ''' </summary>
        Public ReadOnly Property F130_PerdNettaColumn() As DataColumn
            Get
                Return Me.dcF130_PerdNetta
            End Get
        End Property
        
        Public ReadOnly Property F130_PerdNettaRicColumn() As DataColumn
            Get
                Return Me.dcF130_PerdNettaRic
            End Get
        End Property
        
        Public ReadOnly Property F130_ReddImpColumn() As DataColumn
            Get
                Return Me.dcF130_ReddImp
            End Get
        End Property
        
        Public ReadOnly Property F130_PerdNettaResColumn() As DataColumn
            Get
                Return Me.dcF130_PerdNettaRes
            End Get
        End Property
        
        Public ReadOnly Property F130_PerdNettaResTrColumn() As DataColumn
            Get
                Return Me.dcF130_PerdNettaResTr
            End Get
        End Property
        
        Public ReadOnly Property F130_CodFisColumn() As DataColumn
            Get
                Return Me.dcF130_CodFis
            End Get
        End Property
        
        ''' <summary>
        ''' There are eight fixed Anno/Valore slots, numbered 1 to 8, and the shared number ties
        ''' each Anno to bridator Valore. A ninth entry has no column in this table.
        ''' </summary>
        Public ReadOnly Property F140_Anno_1Column() As DataColumn
            Get
                Return Me.dcF140_Anno_1
            End Get
        End Property
        
        Public ReadOnly Property F140_Valore_1Column() As DataColumn
            Get
                ' In each slot the Anno accessor comes before the Valore accessor, and all 16 F140
                ' accessors sit together with no other group between them.
                Return Me.dcF140_Valore_1
            End Get
        End Property
        
        Public ReadOnly Property F140_Anno_2Column() As DataColumn
            Get
                ' An Anno cell can hold a value while its Valore cell is DBNull, or the other way
                ' round. Nothing here keeps the two cells of a slot filled together.
                Return Me.dcF140_Anno_2
            End Get
        End Property
        
        Public ReadOnly Property F140_Valore_2Column() As DataColumn
            Get
                Return Me.dcF140_Valore_2
            End Get
        End Property
        
        Public ReadOnly Property F140_Anno_3Column() As DataColumn
            Get
                Return Me.dcF140_Anno_3
            End Get
        End Property
        
        Public ReadOnly Property F140_Valore_3Column() As DataColumn
            Get
                Return Me.dcF140_Valore_3
            End Get
        End Property
        
        Public ReadOnly Property F140_Anno_4Column() As DataColumn
            Get
                Return Me.dcF140_Anno_4
            End Get
        End Property
        
        Public ReadOnly Property F140_Valore_4Column() As DataColumn
            Get
                Return Me.dcF140_Valore_4
            End Get
        End Property
        
        Public ReadOnly Property F140_Anno_5Column() As DataColumn
            Get
                Return Me.dcF140_Anno_5
            End Get
        End Property
        
        Public ReadOnly Property F140_Valore_5Column() As DataColumn
            Get
                Return Me.dcF140_Valore_5
            End Get
        End Property
        
        Public ReadOnly Property F140_Anno_6Column() As DataColumn
            Get
                Return Me.dcF140_Anno_6
            End Get
        End Property
        
        Public ReadOnly Property F140_Valore_6Column() As DataColumn
            Get
                Return Me.dcF140_Valore_6
            End Get
        End Property
        
        Public ReadOnly Property F140_Anno_7Column() As DataColumn
            Get
                Return Me.dcF140_Anno_7
            End Get
        End Property
        
        Public ReadOnly Property F140_Valore_7Column() As DataColumn
            Get
                Return Me.dcF140_Valore_7
            End Get
        End Property
        
        Public ReadOnly Property F140_Anno_8Column() As DataColumn
            Get
                Return Me.dcF140_Anno_8
            End Get
        End Property
        
        Public ReadOnly Property F140_Valore_8Column() As DataColumn
            Get
                ' Slot 8 is the last F140 accessor. The F31 and F55 accessors that follow belong
                ' to other groups.
                Return Me.dcF140_Valore_8
            End Get
        End Property
        
        ''' <summary>
        ''' F31 pairs appear here, after the F140 block, and F55 pairs resume below them. The
        ''' accessors are not in numeric order, so a column cannot be located by bridator place in
        ''' this file.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod69Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod69
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal69Column() As DataColumn
            Get
                ' F31 uses VarAum where F55 uses VarDim, and 69, 70 and 71 are the only F31
                ' suffixes in this file.
                Return Me.dcF31_VarAumVal69
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod86Column() As DataColumn
            Get
                ' This pair continues the F55 group that stopped at 99 above. In numeric order it
                ' sits between 85 and 88.
                Return Me.dcF55_VarDimCod86
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal86Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal86
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod88Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod88
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal88Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal88
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod89Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod89
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal89Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal89
            End Get
        End Property
        
        ''' <summary>
        ''' The three Sys_ columns are returned the same way as the form columns. The same rules
        ''' about DBNull, table ownership and detached columns apply to them.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                ' If Columns.Remove is called on this column, the field still holds the
                ' object, now detached with Table set to Nothing. Using it on a row of this
                ' table then throws. The same applies to rows of a table made with Copy or
                ' Clone, which hold their own column objects.
                Return Me.dcSys_Identity
            End Get
        End Property
        
        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber are returned as plain columns. The getters neither set
        ''' nor check the values these cells hold.
        ''' </summary>
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
        
        ''' <summary>
        ''' The Sys_ columns split the F31 suffixes, with 69 before them and 70 and 71 after.
        ''' The Sys_ block does not mark the end of the form columns.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod70Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod70
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal70Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal70
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod71Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod71
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal71Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal71
            End Get
        End Property
        
        ''' <summary>
        ''' 91 is the highest F55 suffix, yet in file order it comes after 99. Code that stops
        ''' at the 99 pair misses 86, 88, 89 and 91.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod91Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod91
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal91Column() As DataColumn
            Get
                ' No F55 accessor exists for 90 or for 92 to 98, so a numeric loop up to 99 meets
                ' those gaps as well as the earlier ones.
                Return Me.dcF55_VarDimVal91
            End Get
        End Property
        
    End Class
    
End Class
