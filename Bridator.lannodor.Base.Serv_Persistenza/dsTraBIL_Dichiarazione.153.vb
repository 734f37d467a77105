' Gives the _BIL_088Row row type one Short property for each of a run of Erro_N columns, all found
' through the table object that dtBIL_088 refers to. Each getter reads its cell through the
' DataRow indexer, keyed by the column object. It passes that raw Object and the column's name to
' GetFieldShort and returns the helper's result unchanged. Each setter reads the same cell and
' then passes the old content, the new value and the column name to SetField, so any write to the
' row happens inside that helper. No property keeps state of its own, so the properties can be
' called in any order.
Option Strict Off
Option Explicit On

Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Every flag uses one pattern: the DataColumn object locates the cell, and bridator ColumnName
        ''' is passed with it. The name the helper gets then matches the cell it was handed. When
        ''' adding a flag, take both arguments from the same column, or the helper works on one cell
        ''' under another's name.
        ''' </summary>
        Public Property Erro_N17() As Short
            Get
                ' Me(column) is the standard DataRow indexer and returns the current version of
                ' the cell as Object. On a row that has been deleted, this read throws
                ' DeletedRowInaccessibleException before GetFieldShort is reached.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N17Column), Me.dtBIL_088.Erro_N17Column.ColumnName)
            End Get
            Set
                ' Arguments are evaluated left to right, so the old cell content is fetched before
                ' SetField runs. A caller's Integer is converted to Short at the property
                ' boundary, so a runtime Integer of 40000 fails there with OverflowException and
                ' never reaches SetField.
                Me.SetField(Me(Me.dtBIL_088.Erro_N17Column), value, Me.dtBIL_088.Erro_N17Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N18() As Short
            Get
                ' The column object and its name are looked up through dtBIL_088 on every call,
                ' and the row caches neither of them.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N18Column), Me.dtBIL_088.Erro_N18Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N18Column), value, Me.dtBIL_088.Erro_N18Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Erro_N85 sits between N18 and N19, as N65, N92, N90 and N69 do further down. Each
        ''' property names bridator own column, so nothing depends on declaration order. Properties can
        ''' be reordered or added without changing which column any of them reaches.
        ''' </summary>
        Public Property Erro_N85() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N85Column), Me.dtBIL_088.Erro_N85Column.ColumnName)
            End Get
            Set
                ' The indexer throws ArgumentException when the column belongs to a different
                ' DataTable than this row. A column taken from another table instance therefore
                ' fails here, even if its name is the same.
                Me.SetField(Me(Me.dtBIL_088.Erro_N85Column), value, Me.dtBIL_088.Erro_N85Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N19() As Short
            Get
                ' The declared type limits what callers receive to the range -32768 through 32767.
                ' Any conversion of the raw cell into that range is left to GetFieldShort, because
                ' this getter passes the Object through untouched.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N19Column), Me.dtBIL_088.Erro_N19Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N19Column), value, Me.dtBIL_088.Erro_N19Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N20() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N20Column), Me.dtBIL_088.Erro_N20Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N20Column), value, Me.dtBIL_088.Erro_N20Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N21() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N21Column), Me.dtBIL_088.Erro_N21Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N21Column), value, Me.dtBIL_088.Erro_N21Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N22() As Short
            Get
                ' The cell is located by the DataColumn, not by the name string. Renaming the
                ' column in the schema changes only the string the helper receives, not which cell
                ' is read.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N22Column), Me.dtBIL_088.Erro_N22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N22Column), value, Me.dtBIL_088.Erro_N22Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N23() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N23Column), Me.dtBIL_088.Erro_N23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N23Column), value, Me.dtBIL_088.Erro_N23Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N24() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N24Column), Me.dtBIL_088.Erro_N24Column.ColumnName)
            End Get
            Set
                ' If the caller assigns the value the cell already holds, SetField is still
                ' called. This setter makes no comparison of its own, so skipping unchanged values
                ' could only happen inside SetField.
                Me.SetField(Me(Me.dtBIL_088.Erro_N24Column), value, Me.dtBIL_088.Erro_N24Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N25() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N25Column), Me.dtBIL_088.Erro_N25Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N25Column), value, Me.dtBIL_088.Erro_N25Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N26() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N26Column), Me.dtBIL_088.Erro_N26Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N26Column), value, Me.dtBIL_088.Erro_N26Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N65() As Short
            Get
                ' The getter does no cast or DBNull check of its own. An empty cell reaches
                ' GetFieldShort as DBNull.Value, because that is what the DataRow indexer returns
                ' for a null field.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N65Column), Me.dtBIL_088.Erro_N65Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N65Column), value, Me.dtBIL_088.Erro_N65Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N92() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N92Column), Me.dtBIL_088.Erro_N92Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N92Column), value, Me.dtBIL_088.Erro_N92Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N27() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N27Column), Me.dtBIL_088.Erro_N27Column.ColumnName)
            End Get
            Set
                ' Between BeginEdit and EndEdit, the indexer read here returns the proposed value.
                ' SetField then receives the pending content rather than the last committed one.
                Me.SetField(Me(Me.dtBIL_088.Erro_N27Column), value, Me.dtBIL_088.Erro_N27Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N90() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N90Column), Me.dtBIL_088.Erro_N90Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N90Column), value, Me.dtBIL_088.Erro_N90Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N28() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N28Column), Me.dtBIL_088.Erro_N28Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N28Column), value, Me.dtBIL_088.Erro_N28Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N30() As Short
            Get
                ' Reading right after writing returns whatever GetFieldShort makes of the stored
                ' cell. That equals the assigned Short only if SetField stored it as given.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N30Column), Me.dtBIL_088.Erro_N30Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N30Column), value, Me.dtBIL_088.Erro_N30Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N31() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N31Column), Me.dtBIL_088.Erro_N31Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N31Column), value, Me.dtBIL_088.Erro_N31Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N32() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N32Column), Me.dtBIL_088.Erro_N32Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N32Column), value, Me.dtBIL_088.Erro_N32Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N33() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N33Column), Me.dtBIL_088.Erro_N33Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N33Column), value, Me.dtBIL_088.Erro_N33Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N34() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N34Column), Me.dtBIL_088.Erro_N34Column.ColumnName)
            End Get
            Set
                ' DataRow and DataSet are not safe for concurrent writes. Flags on one row must
                ' not be set from several threads at once without outside locking.
                Me.SetField(Me(Me.dtBIL_088.Erro_N34Column), value, Me.dtBIL_088.Erro_N34Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N35() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N35Column), Me.dtBIL_088.Erro_N35Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N35Column), value, Me.dtBIL_088.Erro_N35Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N69() As Short
            Get
                ' ColumnName is read from the column object at each access. If the column is
                ' renamed at run time, the helper gets the new name on the next call.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N69Column), Me.dtBIL_088.Erro_N69Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N69Column), value, Me.dtBIL_088.Erro_N69Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N36() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N36Column), Me.dtBIL_088.Erro_N36Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N36Column), value, Me.dtBIL_088.Erro_N36Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N37() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N37Column), Me.dtBIL_088.Erro_N37Column.ColumnName)
            End Get
            Set
                ' Each setter reads the cell once before SetField runs. Setting many flags across
                ' many rows therefore costs one extra indexer access per assignment.
                Me.SetField(Me(Me.dtBIL_088.Erro_N37Column), value, Me.dtBIL_088.Erro_N37Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N38() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N38Column), Me.dtBIL_088.Erro_N38Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N38Column), value, Me.dtBIL_088.Erro_N38Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N39() As Short
            Get
                ' A new flag needs a matching Column member on the table object behind dtBIL_088,
                ' because every property here resolves its column only through such a member.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N39Column), Me.dtBIL_088.Erro_N39Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N39Column), value, Me.dtBIL_088.Erro_N39Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
