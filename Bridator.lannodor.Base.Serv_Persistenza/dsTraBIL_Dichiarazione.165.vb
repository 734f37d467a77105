Imports System
Imports System.Data

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The Erro properties are Short, so only -32768 to 32767 can pass through them. A wider
        ''' Integer from a caller has to be narrowed first, and with VB's default integer checks
        ''' that conversion raises OverflowException instead of wrapping. For example, 40000
        ''' assigned here fails before SetField is reached.
        ''' </summary>
        Public Property ErroC_N81() As Short
            Get
                ' Me(column) reads the current version of the cell before GetFieldShort runs. On a
                ' row whose RowState is Deleted, this read throws DeletedRowInaccessibleException
                ' whatever the helper would do. The column name comes from the column object
                ' itself, so it always matches the cell being read.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N81Column),Me.dtBIL_088.ErroC_N81Column.ColumnName)
            End Get
            Set
                ' The setter also reads the current cell value first and hands it to SetField
                ' together with the new value and the column name. That means the same deleted-row
                ' rule applies when writing, and the helper gets both the old and the new value.
                Me.SetField(Me(Me.dtBIL_088.ErroC_N81Column),value,Me.dtBIL_088.ErroC_N81Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N82() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N82Column),Me.dtBIL_088.ErroC_N82Column.ColumnName)
            End Get
            Set
                ' An increment such as ErroC_N82 = ErroC_N82 + 1 is done in Integer, because the
                ' literal 1 is an Integer. Starting from 32767 it gives 32768, and narrowing that
                ' back to Short throws before this setter body runs.
                Me.SetField(Me(Me.dtBIL_088.ErroC_N82Column),value,Me.dtBIL_088.ErroC_N82Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each property names its column twice in each accessor. When one is copied to make
        ''' another, all four column references must change together, or the cell that is read and
        ''' the name handed on will disagree.
        ''' </summary>
        Public Property ErroC_N87() As Short
            Get
                ' VB evaluates the arguments left to right, so the cell is read before the column
                ' name is fetched. If dtBIL_088 is Nothing, the first column lookup raises
                ' NullReferenceException and GetFieldShort never runs.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N87Column),Me.dtBIL_088.ErroC_N87Column.ColumnName)
            End Get
            Set
                ' Zero and negative values such as -1 reach SetField unchanged. This setter does
                ' no range check of its own beyond what the Short type already enforces.
                Me.SetField(Me(Me.dtBIL_088.ErroC_N87Column),value,Me.dtBIL_088.ErroC_N87Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N88() As Short
            Get
                ' The value handed to GetFieldShort is whatever object the row holds, including
                ' DBNull.Value for an empty cell. How that case is turned into a Short is decided
                ' by the helper, not by this accessor.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N88Column),Me.dtBIL_088.ErroC_N88Column.ColumnName)
            End Get
            Set
                ' The old cell value is taken before SetField is called, so it reflects the row as
                ' it was, even if SetField then changes the cell.
                Me.SetField(Me(Me.dtBIL_088.ErroC_N88Column),value,Me.dtBIL_088.ErroC_N88Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N89() As Short
            Get
                ' The result is a Short value, so a caller that keeps it in a variable keeps a
                ' copy. A later change to the cell is seen only by calling this getter again.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N89Column),Me.dtBIL_088.ErroC_N89Column.ColumnName)
            End Get
            Set
                ' The DataRow indexer requires the column to belong to this row's table. A column
                ' from another table makes it raise ArgumentException before SetField is reached.
                Me.SetField(Me(Me.dtBIL_088.ErroC_N89Column),value,Me.dtBIL_088.ErroC_N89Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N91() As Short
            Get
                ' The indexer is keyed by the DataColumn object, not by a name or position.
                ' Renaming the column in the table leaves this lookup working, and only the name
                ' string passed alongside changes.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N91Column),Me.dtBIL_088.ErroC_N91Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N91Column),value,Me.dtBIL_088.ErroC_N91Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N59() As Short
            Get
                ' ErroC_N59 and ErroC_N60 come after ErroC_N91 here. Property order in this class
                ' follows no numeric rule, and each property finds its cell only through its own
                ' column object.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N59Column),Me.dtBIL_088.ErroC_N59Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N59Column),value,Me.dtBIL_088.ErroC_N59Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N60() As Short
            Get
                ' Like the other Erro getters, this one returns the helper's Short with no further
                ' check. Any value the helper gives back for an empty cell reaches the caller as
                ' an ordinary number.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N60Column),Me.dtBIL_088.ErroC_N60Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N60Column),value,Me.dtBIL_088.ErroC_N60Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Bil properties follow the same pattern as the Erro ones, but they are typed String
        ''' and read through GetFieldString. The same table-reference and deleted-row rules apply to
        ''' them.
        ''' </summary>
        Public Property BilC_N03() As String
            Get
                ' The raw cell object goes to GetFieldString just as the Short getters pass theirs
                ' on. What an empty cell becomes is decided there, since this accessor returns the
                ' helper's result as is.
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N03Column),Me.dtBIL_088.BilC_N03Column.ColumnName)
            End Get
            Set
                ' A Nothing assigned here travels to SetField as Nothing. This setter does not
                ' turn it into DBNull.Value or any other string itself.
                Me.SetField(Me(Me.dtBIL_088.BilC_N03Column),value,Me.dtBIL_088.BilC_N03Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N06() As String
            Get
                ' Strings are immutable, so the caller cannot alter the cell through the returned
                ' string. Changing the cell needs a fresh assignment through the setter.
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N06Column),Me.dtBIL_088.BilC_N06Column.ColumnName)
            End Get
            Set
                ' Length is not checked here. If the column has a MaxLength, ADO.NET enforces it
                ' only when the cell itself is assigned, not in this accessor.
                Me.SetField(Me(Me.dtBIL_088.BilC_N06Column),value,Me.dtBIL_088.BilC_N06Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N08() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N08Column),Me.dtBIL_088.BilC_N08Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N08Column),value,Me.dtBIL_088.BilC_N08Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N12() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N12Column),Me.dtBIL_088.BilC_N12Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N12Column),value,Me.dtBIL_088.BilC_N12Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N13() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N13Column),Me.dtBIL_088.BilC_N13Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N13Column),value,Me.dtBIL_088.BilC_N13Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N16() As String
            Get
                ' Each read repeats the full lookup, so reading BilC_N16 twice costs two indexer
                ' calls and two helper calls. Keep it in a local when a loop needs it repeatedly.
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N16Column),Me.dtBIL_088.BilC_N16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N16Column),value,Me.dtBIL_088.BilC_N16Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N20() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N20Column),Me.dtBIL_088.BilC_N20Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N20Column),value,Me.dtBIL_088.BilC_N20Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N22() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N22Column),Me.dtBIL_088.BilC_N22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N22Column),value,Me.dtBIL_088.BilC_N22Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N23() As String
            Get
                ' The column object is fetched from dtBIL_088 twice per call, once for the cell
                ' read and once for the name. Both fetches go through the same member.
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N23Column),Me.dtBIL_088.BilC_N23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N23Column),value,Me.dtBIL_088.BilC_N23Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N26() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N26Column),Me.dtBIL_088.BilC_N26Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N26Column),value,Me.dtBIL_088.BilC_N26Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N27() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N27Column),Me.dtBIL_088.BilC_N27Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N27Column),value,Me.dtBIL_088.BilC_N27Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N28() As String
            Get
                ' Reordering these properties changes no lookup, because each one reaches its cell
                ' only through its own column object.
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N28Column),Me.dtBIL_088.BilC_N28Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N28Column),value,Me.dtBIL_088.BilC_N28Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N37() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N37Column),Me.dtBIL_088.BilC_N37Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N37Column),value,Me.dtBIL_088.BilC_N37Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N38() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N38Column),Me.dtBIL_088.BilC_N38Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N38Column),value,Me.dtBIL_088.BilC_N38Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N40() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N40Column),Me.dtBIL_088.BilC_N40Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N40Column),value,Me.dtBIL_088.BilC_N40Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N41() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N41Column),Me.dtBIL_088.BilC_N41Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N41Column),value,Me.dtBIL_088.BilC_N41Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N46() As String
            Get
                ' Assigning the same text again still calls SetField, with equal old and new
                ' values. Whether that counts as a change is left to the helper.
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N46Column),Me.dtBIL_088.BilC_N46Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N46Column),value,Me.dtBIL_088.BilC_N46Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N52() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N52Column),Me.dtBIL_088.BilC_N52Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.BilC_N52Column),value,Me.dtBIL_088.BilC_N52Column.ColumnName)
            End Set
        End Property
        
        Public Property BilC_N53() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.BilC_N53Column),Me.dtBIL_088.BilC_N53Column.ColumnName)
            End Get
            Set
                ' Because value is typed String, a number assigned here is converted implicitly
                ' only when Option Strict is off. With it on, the caller must convert first.
                Me.SetField(Me(Me.dtBIL_088.BilC_N53Column),value,Me.dtBIL_088.BilC_N53Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
