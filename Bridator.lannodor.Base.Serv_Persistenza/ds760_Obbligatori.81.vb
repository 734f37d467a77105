Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    
    Partial Public Class _760_032Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Each amount has two accessors: this read-write property and a read-only overload that
        ''' takes bolNegative. This getter passes False, so it always returns the same value as the
        ''' overload called with False. Keep the two in step when either one changes.
        ''' </summary>
        Public Property Q20E_Deb() As Int64
            Get
                ' This getter does no DBNull check of bridator own. The raw cell value, the column name
                ' and the flag all go to GetFieldInt64, so an empty cell is handled there.
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q20E_DebColumn), Me.dt760_032.Q20E_DebColumn.ColumnName, False)
            End Get
            Set
                ' The setter passes the current cell value, the new value and the column name to
                ' SetField and writes nothing to the row itself.
                Me.SetField(Me.Item(Me.dt760_032.Q20E_DebColumn), value, Me.dt760_032.Q20E_DebColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' bolNegative is passed through unchanged. This overload has no setter, so the value can
        ''' only be written through the property without a parameter.
        ''' </summary>
        Public ReadOnly Property Q20E_Deb(ByVal bolNegative As Boolean) As Int64
            Get
                ' Both Q20E_Deb accessors index Me.Item with the same column object, so they read
                ' one and the same cell. The only difference between this call and the read-write
                ' getter above is the third argument to GetFieldInt64, which here is the caller's
                ' flag instead of a fixed False.
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q20E_DebColumn), Me.dt760_032.Q20E_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q20E_Rimb repeats the Q20E_Deb pattern on its own column. Each accessor uses the column
        ''' object from dt760_032 twice: once to index the row and once for ColumnName. This keeps
        ''' the cell that is read and the name given to the helper in step, so an edit that changes
        ''' one of the two must change the other.
        ''' </summary>
        Public Property Q20E_Rimb() As Int64
            Get
                ' Me.Item with a DataColumn reads the current version of that cell in the row. If
                ' the row is marked deleted, ADO.NET throws DeletedRowInaccessibleException before
                ' GetFieldInt64 is reached, so this getter cannot be used on deleted rows.
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q20E_RimbColumn), Me.dt760_032.Q20E_RimbColumn.ColumnName, False)
            End Get
            Set
                ' Me.Item is evaluated before SetField runs, so the helper receives the cell's
                ' existing content and the new Int64 together in one call.
                Me.SetField(Me.Item(Me.dt760_032.Q20E_RimbColumn), value, Me.dt760_032.Q20E_RimbColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off a caller may write Q20E_Rimb(1). The Integer is narrowed to
        ''' Boolean and gives True, while Q20E_Rimb(0) gives False. A call with no argument always
        ''' binds to the read-write property, because this overload is the only one that takes a
        ''' parameter.
        ''' </summary>
        Public ReadOnly Property Q20E_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                ' This reads the same cell as the read-write Q20E_Rimb getter, so calling it with
                ' False returns exactly what that getter returns.
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q20E_RimbColumn), Me.dt760_032.Q20E_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q20E_Comp, together with the Deb, Rimb and Ecc accessors, gives Q20E all four suffixes.
        ''' Q23E and Q23CE also have all four, while Q25OE and Q25RE have fewer.
        ''' </summary>
        Public Property Q20E_Comp() As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q20E_CompColumn), Me.dt760_032.Q20E_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q20E_CompColumn), value, Me.dt760_032.Q20E_CompColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag is not checked or changed here. Any Boolean the caller supplies goes straight
        ''' to GetFieldInt64, including one converted from a number under Option Strict Off.
        ''' </summary>
        Public ReadOnly Property Q20E_Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q20E_CompColumn), Me.dt760_032.Q20E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q20E_Ecc completes the Q20E group. Adding a column to the table does not create an
        ''' accessor in this class, because no code here looks columns up by name. Each new column
        ''' needs its own pair of properties written in this same shape.
        ''' </summary>
        Public Property Q20E_Ecc() As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q20E_EccColumn), Me.dt760_032.Q20E_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q20E_EccColumn), value, Me.dt760_032.Q20E_EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q20E_Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q20E_EccColumn), Me.dt760_032.Q20E_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q23E has the same suffixes as Q20E, one for one. Code that walks Deb, Rimb, Comp and Ecc
        ''' for one of these groups can walk the other in the same way.
        ''' </summary>
        Public Property Q23E_Deb() As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23E_DebColumn), Me.dt760_032.Q23E_DebColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q23E_DebColumn), value, Me.dt760_032.Q23E_DebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q23E_Deb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23E_DebColumn), Me.dt760_032.Q23E_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q23E_Rimb() As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23E_RimbColumn), Me.dt760_032.Q23E_RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q23E_RimbColumn), value, Me.dt760_032.Q23E_RimbColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As in every overload, this property has no setter. Assigning to Q23E_Rimb(True) does not
        ''' compile, so writes must go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Q23E_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23E_RimbColumn), Me.dt760_032.Q23E_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q23E_Comp() As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23E_CompColumn), Me.dt760_032.Q23E_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q23E_CompColumn), value, Me.dt760_032.Q23E_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q23E_Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23E_CompColumn), Me.dt760_032.Q23E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q23E_Ecc completes the second group of four. It follows the same rule: read with False
        ''' by default, and write through SetField with the old cell value passed first.
        ''' </summary>
        Public Property Q23E_Ecc() As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23E_EccColumn), Me.dt760_032.Q23E_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q23E_EccColumn), value, Me.dt760_032.Q23E_EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q23E_Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23E_EccColumn), Me.dt760_032.Q23E_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q23CE differs from Q23E only in the columns it points at. It has the same four suffixes,
        ''' and each has a read-write property and a read-only overload.
        ''' </summary>
        Public Property Q23CE_Deb() As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23CE_DebColumn), Me.dt760_032.Q23CE_DebColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q23CE_DebColumn), value, Me.dt760_032.Q23CE_DebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q23CE_Deb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23CE_DebColumn), Me.dt760_032.Q23CE_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q23CE_Rimb() As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23CE_RimbColumn), Me.dt760_032.Q23CE_RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q23CE_RimbColumn), value, Me.dt760_032.Q23CE_RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q23CE_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23CE_RimbColumn), Me.dt760_032.Q23CE_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Copying one of these accessors to make a new one means changing the column in all four
        ''' places it appears: twice in the getter and twice in the setter.
        ''' </summary>
        Public Property Q23CE_Comp() As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23CE_CompColumn), Me.dt760_032.Q23CE_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q23CE_CompColumn), value, Me.dt760_032.Q23CE_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q23CE_Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23CE_CompColumn), Me.dt760_032.Q23CE_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q23CE_Ecc is the last member of the third full group. After it, the groups no longer
        ''' carry all four suffixes.
        ''' </summary>
        Public Property Q23CE_Ecc() As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23CE_EccColumn), Me.dt760_032.Q23CE_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q23CE_EccColumn), value, Me.dt760_032.Q23CE_EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q23CE_Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q23CE_EccColumn), Me.dt760_032.Q23CE_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q25OE has Deb, Rimb and Ecc accessors but no Comp accessor. Code that reads an offset
        ''' for every line must not assume this one exists.
        ''' </summary>
        Public Property Q25OE_Deb() As Int64
            Get
                ' Q25OE's accessors are declared with Filler03 between Rimb and Ecc. The order of
                ' properties in this class has no effect on the column order of the DataTable,
                ' which is fixed where the columns are added to it.
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q25OE_DebColumn), Me.dt760_032.Q25OE_DebColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q25OE_DebColumn), value, Me.dt760_032.Q25OE_DebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q25OE_Deb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q25OE_DebColumn), Me.dt760_032.Q25OE_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q25OE_Rimb() As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q25OE_RimbColumn), Me.dt760_032.Q25OE_RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q25OE_RimbColumn), value, Me.dt760_032.Q25OE_RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q25OE_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q25OE_RimbColumn), Me.dt760_032.Q25OE_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Filler03 is read and written as an Int64 through the same helpers as the amounts, and it
        ''' also has the bolNegative overload, so the same rules apply to it.
        ''' </summary>
        Public Property Filler03() As Int64
            Get
                ' The Filler03 getter passes False, like every other parameterless getter, so
                ' reading it through the overload with False gives the same value.
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Filler03Column), Me.dt760_032.Filler03Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Filler03Column), value, Me.dt760_032.Filler03Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler03(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Filler03Column), Me.dt760_032.Filler03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q25OE_Ecc completes Q25OE's accessors. With Comp absent, Q25OE has three read-write
        ''' properties and three overloads.
        ''' </summary>
        Public Property Q25OE_Ecc() As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q25OE_EccColumn), Me.dt760_032.Q25OE_EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q25OE_EccColumn), value, Me.dt760_032.Q25OE_EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q25OE_Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q25OE_EccColumn), Me.dt760_032.Q25OE_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q25RE has only Deb and Rimb accessors. This row has no Comp or Ecc accessor for it.
        ''' </summary>
        Public Property Q25RE_Deb() As Int64
            Get
                ' Q25RE_Deb also reads with False. A caller that needs the other value of the flag
                ' for this column has to call the overload and pass it explicitly.
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q25RE_DebColumn), Me.dt760_032.Q25RE_DebColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q25RE_DebColumn), value, Me.dt760_032.Q25RE_DebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q25RE_Deb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q25RE_DebColumn), Me.dt760_032.Q25RE_DebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q25RE_Rimb() As Int64
            Get
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q25RE_RimbColumn), Me.dt760_032.Q25RE_RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Q25RE_RimbColumn), value, Me.dt760_032.Q25RE_RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q25RE_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                ' Q25RE_Rimb is the last accessor in this row class. Counting by group (4 for
                ' Q20E, 4 for Q23E, 4 for Q23CE, 3 for Q25OE, 1 for Filler03 and 2 for Q25RE), the
                ' class has 16 amount properties plus Filler03. That makes 17 read-write
                ' properties, each paired with one read-only overload, for 34 properties in all.
                Return Me.GetFieldInt64(Me.Item(Me.dt760_032.Q25RE_RimbColumn), Me.dt760_032.Q25RE_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
