' Typed accessors let callers read and write Long values in one row of the ds760_168 dataset by
' field name instead of looking up columns themselves. Each field gets a pair of properties with
' the same name: a read/write one and a read-only overload that takes a Boolean. All reads go
' through GetFieldlong and all writes go through SetField, both inherited from DataRowBase. The
' column objects come from the row's dt760_168 member, which is declared in another part of the
' partial class, so every column named here must exist on that table.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_168
    Inherits DataSetBase
    
    Partial Public Class _760_168Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' This is the read/write form of the field. Its getter always passes False as the last
        ''' argument of GetFieldlong, so Tot_S1_CodF8 returns the same value as Tot_S1_CodF8(False).
        ''' </summary>
        Public Property Tot_S1_CodF8() As Long
            Get 
                ' Me(column) reads the raw Object stored in the row through the DataRow indexer.
                ' The column's name is passed alongside it, and GetFieldlong produces the Long
                ' returned here.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodF8Column), Me.dt760_168.Tot_S1_CodF8Column.ColumnName, False)
            End Get
            Set
                ' The setter gives SetField three things: the value currently stored in the
                ' column, the new value, and the column name. The write therefore happens inside
                ' the base class rather than by assigning the indexer directly, and what SetField
                ' does with the old value is decided there.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodF8Column), value, Me.dt760_168.Tot_S1_CodF8Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB overloads a property by its parameter list, so this read-only form shares its name
        ''' with the read/write property above, and callers choose it by writing
        ''' row.Tot_S1_CodF8(True). It has no setter, so writes always use the parameterless form.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodF8(ByVal bolNegative As Boolean) As Long
            Get 
                ' bolNegative reaches GetFieldlong unchanged. Its effect on the result is defined
                ' in the base class, and this flag is the only difference from the parameterless
                ' getter.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodF8Column), Me.dt760_168.Tot_S1_CodF8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This follows the same pattern as Tot_S1_CodF8. Each field's two getters and bridator setter
        ''' must all name the same column, or the two read forms of one field would disagree.
        ''' </summary>
        Public Property Tot_S1_CodF9() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodF9Column), Me.dt760_168.Tot_S1_CodF9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodF9Column), value, Me.dt760_168.Tot_S1_CodF9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodF9(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodF9Column), Me.dt760_168.Tot_S1_CodF9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each field references its column six times, twice on each accessor line. Within one
        ''' line, the column passed to Me(...) and the column whose ColumnName follows must be the
        ''' same one. Otherwise GetFieldlong would receive a value from one column labelled with
        ''' another column's name.
        ''' </summary>
        Public Property Tot_S1_CodG1() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodG1Column), Me.dt760_168.Tot_S1_CodG1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodG1Column), value, Me.dt760_168.Tot_S1_CodG1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodG1(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodG1Column), Me.dt760_168.Tot_S1_CodG1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodG2() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodG2Column), Me.dt760_168.Tot_S1_CodG2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodG2Column), value, Me.dt760_168.Tot_S1_CodG2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodG2(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodG2Column), Me.dt760_168.Tot_S1_CodG2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodG3() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodG3Column), Me.dt760_168.Tot_S1_CodG3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodG3Column), value, Me.dt760_168.Tot_S1_CodG3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodG3(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodG3Column), Me.dt760_168.Tot_S1_CodG3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodG4() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodG4Column), Me.dt760_168.Tot_S1_CodG4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodG4Column), value, Me.dt760_168.Tot_S1_CodG4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodG4(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodG4Column), Me.dt760_168.Tot_S1_CodG4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_U26_c1_Cod23 and Tot_U26_c2_Cod23 differ only in c1 versus c2. A slip between them
        ''' still points at a column that exists, so the code compiles and quietly reads or writes
        ''' the wrong field; check the column member name itself.
        ''' </summary>
        Public Property Tot_U26_c1_Cod23() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_U26_c1_Cod23Column), Me.dt760_168.Tot_U26_c1_Cod23Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_U26_c1_Cod23Column), value, Me.dt760_168.Tot_U26_c1_Cod23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_U26_c1_Cod23(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_U26_c1_Cod23Column), Me.dt760_168.Tot_U26_c1_Cod23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_U26_c2_Cod23() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_U26_c2_Cod23Column), Me.dt760_168.Tot_U26_c2_Cod23Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_U26_c2_Cod23Column), value, Me.dt760_168.Tot_U26_c2_Cod23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_U26_c2_Cod23(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_U26_c2_Cod23Column), Me.dt760_168.Tot_U26_c2_Cod23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The Int and Cap fields below are likewise separate columns that differ by one name
        ''' segment. Each accessor pair must stay bound to its own column, or one field's value
        ''' would show up under the other's name.
        ''' </summary>
        Public Property Tot_U36_Int_Cod76() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_U36_Int_Cod76Column), Me.dt760_168.Tot_U36_Int_Cod76Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_U36_Int_Cod76Column), value, Me.dt760_168.Tot_U36_Int_Cod76Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_U36_Int_Cod76(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_U36_Int_Cod76Column), Me.dt760_168.Tot_U36_Int_Cod76Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_U36_Cap_Cod76() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_U36_Cap_Cod76Column), Me.dt760_168.Tot_U36_Cap_Cod76Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_U36_Cap_Cod76Column), value, Me.dt760_168.Tot_U36_Cap_Cod76Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_U36_Cap_Cod76(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_U36_Cap_Cod76Column), Me.dt760_168.Tot_U36_Cap_Cod76Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Because every property here is typed Long, a setter accepts Integer or Short arguments
        ''' through implicit widening. Decimal or Double arguments need an explicit conversion when
        ''' Option Strict is On.
        ''' </summary>
        Public Property Tot_U406_Cod99() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_U406_Cod99Column), Me.dt760_168.Tot_U406_Cod99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_U406_Cod99Column), value, Me.dt760_168.Tot_U406_Cod99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_U406_Cod99(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_U406_Cod99Column), Me.dt760_168.Tot_U406_Cod99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Column names do not follow the Tot_ prefix from here on, so each property name must be
        ''' matched to bridator column by hand rather than by pattern.
        ''' </summary>
        Public Property GN16TotVeicEle() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.GN16TotVeicEleColumn), Me.dt760_168.GN16TotVeicEleColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN16TotVeicEleColumn), value, Me.dt760_168.GN16TotVeicEleColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN16TotVeicEle(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.GN16TotVeicEleColumn), Me.dt760_168.GN16TotVeicEleColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' GN17_DaRQ43 and GN17_DaRQ62 each have an _Ires counterpart further down, bound to a
        ''' column of its own. Reading or writing one of them never touches the other.
        ''' </summary>
        Public Property GN17_DaRQ43() As Long
            Get 
                ' The DataRow indexer throws if the column given does not belong to this row's
                ' table. A row attached to a table built without this column therefore fails on
                ' first access, not at construction.
                Return Me.GetFieldlong(Me(Me.dt760_168.GN17_DaRQ43Column), Me.dt760_168.GN17_DaRQ43Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN17_DaRQ43Column), value, Me.dt760_168.GN17_DaRQ43Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN17_DaRQ43(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.GN17_DaRQ43Column), Me.dt760_168.GN17_DaRQ43Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GN17_DaRQ62() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.GN17_DaRQ62Column), Me.dt760_168.GN17_DaRQ62Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN17_DaRQ62Column), value, Me.dt760_168.GN17_DaRQ62Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN17_DaRQ62(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.GN17_DaRQ62Column), Me.dt760_168.GN17_DaRQ62Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GN36c3() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.GN36c3Column), Me.dt760_168.GN36c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN36c3Column), value, Me.dt760_168.GN36c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN36c3(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.GN36c3Column), Me.dt760_168.GN36c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This pair is bound to GN17_DaRQ43_IresColumn, not to the GN17_DaRQ43 column above.
        ''' Copying a pair to make a new variant means renaming the column in all six places.
        ''' </summary>
        Public Property GN17_DaRQ43_Ires() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.GN17_DaRQ43_IresColumn), Me.dt760_168.GN17_DaRQ43_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN17_DaRQ43_IresColumn), value, Me.dt760_168.GN17_DaRQ43_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN17_DaRQ43_Ires(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.GN17_DaRQ43_IresColumn), Me.dt760_168.GN17_DaRQ43_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GN17_DaRQ62_Ires() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.GN17_DaRQ62_IresColumn), Me.dt760_168.GN17_DaRQ62_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.GN17_DaRQ62_IresColumn), value, Me.dt760_168.GN17_DaRQ62_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GN17_DaRQ62_Ires(ByVal bolNegative As Boolean) As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.GN17_DaRQ62_IresColumn), Me.dt760_168.GN17_DaRQ62_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This is the last field of the row. A field added after it needs its column declared on
        ''' dt760_168, in the table's part of the partial class, before these references will
        ''' compile.
        ''' </summary>
        Public Property S291PerPrec3() As Long
            Get 
                Return Me.GetFieldlong(Me(Me.dt760_168.S291PerPrec3Column), Me.dt760_168.S291PerPrec3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.S291PerPrec3Column), value, Me.dt760_168.S291PerPrec3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S291PerPrec3(ByVal bolNegative As Boolean) As Long
            Get 
                ' As with every overload in this class, the caller's flag reaches GetFieldlong
                ' unchanged. The parameterless S291PerPrec3 above performs this same call with
                ' False.
                Return Me.GetFieldlong(Me(Me.dt760_168.S291PerPrec3Column), Me.dt760_168.S291PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
