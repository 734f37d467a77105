' Adds strongly typed accessors to the nested _IVA_019Row class of the partial typed data set,
' each bound to one column of the table reached through dtIVA_019. Each Long column except X4 gets
' two members. The first is a read-write property whose getter calls GetFieldlong with False and
' whose setter calls SetField. The second is a read-only overload that passes a caller-supplied
' bolNegative to the same GetFieldlong call. The two Short columns, CalcL36 and CalcX3, use
' GetFieldShort and have no flag overload. The accessors hold no state of their own: every read
' and write goes straight to the row's cell through the base-class helpers.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase
    Partial Public Class _IVA_019Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The getter fixes the flag at False, so reading L32 and reading L32(False) make the
        ''' identical GetFieldlong call and always agree.
        ''' </summary>
        Public Property L32() As Long
            Get
                ' The first argument is the raw cell value from the DataRow indexer, which is
                ' DBNull.Value for an unset cell. The column name is passed alongside it, so
                ' GetFieldlong receives both the value and the name of the column it came from.
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L32Column), Me.dtIVA_019.L32Column.ColumnName, False)
            End Get
            Set
                ' Every write goes through SetField instead of assigning to Me(column) directly,
                ' so whatever SetField does with the incoming value is applied on each assignment.
                ' The current cell value and the column name are passed with it.
                Me.SetField(Me(Me.dtIVA_019.L32Column), value, Me.dtIVA_019.L32Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic picks this overload or the parameterless one by argument count. This form
        ''' is read-only, so an assignment must always target the parameterless L32.
        ''' </summary>
        Public ReadOnly Property L32(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the same call as the parameterless getter except that the caller's
                ' bolNegative is forwarded. Passing False reproduces that getter exactly.
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L32Column), Me.dtIVA_019.L32Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' L33 repeats the L32 pattern. If the pair is edited, the L33Column reference must change
        ''' in the getter, the setter and the overload together, or reads and writes would hit
        ''' different columns.
        ''' </summary>
        Public Property L33() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L33Column), Me.dtIVA_019.L33Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.L33Column), value, Me.dtIVA_019.L33Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L33(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L33Column), Me.dtIVA_019.L33Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' L34 is another property-plus-overload pair over its own column, with the same False
        ''' default in the parameterless getter.
        ''' </summary>
        Public Property L34() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L34Column), Me.dtIVA_019.L34Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.L34Column), value, Me.dtIVA_019.L34Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L34Column), Me.dtIVA_019.L34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' L35 is handled exactly like the L32 pair, with its own L35Column used in every call.
        ''' </summary>
        Public Property L35() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L35Column), Me.dtIVA_019.L35Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.L35Column), value, Me.dtIVA_019.L35Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L35Column), Me.dtIVA_019.L35Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' L36 holds its own value. CalcL36, declared next, is a separate Short column, and the
        ''' setter writes only L36Column.
        ''' </summary>
        Public Property L36() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L36Column), Me.dtIVA_019.L36Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.L36Column), value, Me.dtIVA_019.L36Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L36(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L36Column), Me.dtIVA_019.L36Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CalcL36 is read through GetFieldShort, which takes no flag, so unlike its neighbours it
        ''' has no bolNegative overload. The setter is typed Short, so only values from -32768 to
        ''' 32767 can be assigned.
        ''' </summary>
        Public Property CalcL36() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_019.CalcL36Column), Me.dtIVA_019.CalcL36Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.CalcL36Column), value, Me.dtIVA_019.CalcL36Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' L37 follows the standard pair. Both of its getters read the same L37Column cell, and
        ''' only the flag differs.
        ''' </summary>
        Public Property L37() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L37Column), Me.dtIVA_019.L37Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.L37Column), value, Me.dtIVA_019.L37Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L37(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L37Column), Me.dtIVA_019.L37Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' L38 is the standard pair over L38Column.
        ''' </summary>
        Public Property L38() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L38Column), Me.dtIVA_019.L38Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.L38Column), value, Me.dtIVA_019.L38Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L38(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L38Column), Me.dtIVA_019.L38Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' L39 is the standard pair over L39Column.
        ''' </summary>
        Public Property L39() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L39Column), Me.dtIVA_019.L39Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.L39Column), value, Me.dtIVA_019.L39Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L39(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L39Column), Me.dtIVA_019.L39Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' L40 is the standard pair over L40Column.
        ''' </summary>
        Public Property L40() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L40Column), Me.dtIVA_019.L40Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.L40Column), value, Me.dtIVA_019.L40Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L40(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L40Column), Me.dtIVA_019.L40Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' L41c1 and L41c2 are separate columns, each with bridator own property pair. Code that needs
        ''' both values must read both properties.
        ''' </summary>
        Public Property L41c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L41c1Column), Me.dtIVA_019.L41c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.L41c1Column), value, Me.dtIVA_019.L41c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag overload for L41c1 reads only L41c1Column. The value for L41c2 needs its own
        ''' call.
        ''' </summary>
        Public ReadOnly Property L41c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L41c1Column), Me.dtIVA_019.L41c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' L41c2 uses the same accessor shape as L41c1 but a distinct column, so assigning L41c2
        ''' leaves L41c1 untouched.
        ''' </summary>
        Public Property L41c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L41c2Column), Me.dtIVA_019.L41c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.L41c2Column), value, Me.dtIVA_019.L41c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L41c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L41c2Column), Me.dtIVA_019.L41c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X1Iva is a Long column with the usual read-write property and flag overload, both built
        ''' on GetFieldlong.
        ''' </summary>
        Public Property X1Iva() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.X1IvaColumn), Me.dtIVA_019.X1IvaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.X1IvaColumn), value, Me.dtIVA_019.X1IvaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X1Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.X1IvaColumn), Me.dtIVA_019.X1IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X2DiCui and X2 each map to their own column and have their own accessors. Writing one of
        ''' these properties writes only bridator own column.
        ''' </summary>
        Public Property X2DiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.X2DiCuiColumn), Me.dtIVA_019.X2DiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.X2DiCuiColumn), value, Me.dtIVA_019.X2DiCuiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag variant reads X2DiCuiColumn through the same GetFieldlong call as the
        ''' parameterless getter and differs only in the forwarded bolNegative.
        ''' </summary>
        Public ReadOnly Property X2DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.X2DiCuiColumn), Me.dtIVA_019.X2DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.X2Column), Me.dtIVA_019.X2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.X2Column), value, Me.dtIVA_019.X2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload is read-only, like the others. A caller holding a bolNegative value still
        ''' has to assign through the parameterless X2.
        ''' </summary>
        Public ReadOnly Property X2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.X2Column), Me.dtIVA_019.X2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' CalcX3 is a Short column read with GetFieldShort and no flag. Like CalcL36, it has only
        ''' the read-write property and no overload.
        ''' </summary>
        Public Property CalcX3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_019.CalcX3Column), Me.dtIVA_019.CalcX3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.CalcX3Column), value, Me.dtIVA_019.CalcX3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' X3ImpVers and X3EccVers, declared next, are two independent Long columns. Each has its
        ''' own pair of accessors, and setting one never changes the other.
        ''' </summary>
        Public Property X3ImpVers() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.X3ImpVersColumn), Me.dtIVA_019.X3ImpVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.X3ImpVersColumn), value, Me.dtIVA_019.X3ImpVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X3ImpVers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.X3ImpVersColumn), Me.dtIVA_019.X3ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X3EccVers is the standard pair over X3EccVersColumn, with False as the default flag in
        ''' the parameterless getter.
        ''' </summary>
        Public Property X3EccVers() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.X3EccVersColumn), Me.dtIVA_019.X3EccVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_019.X3EccVersColumn), value, Me.dtIVA_019.X3EccVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X3EccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.X3EccVersColumn), Me.dtIVA_019.X3EccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X4 has only the read-write property. Code that needs the bolNegative form for this
        ''' column has no overload to call and must use GetFieldlong directly.
        ''' </summary>
        Public Property X4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.X4Column), Me.dtIVA_019.X4Column.ColumnName, False)
            End Get
            Set
                ' The write goes through SetField with X4Column's current value and name, in the
                ' same way as the other setters in this class.
                Me.SetField(Me(Me.dtIVA_019.X4Column), value, Me.dtIVA_019.X4Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
