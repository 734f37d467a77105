' Typed accessors for a row of the BIL_006 table, each reading or writing one Long column through
' helpers inherited from DataRowBase. Nearly every column has two members with the same name: a
' read/write property whose getter calls GetFieldlong with False and whose setter calls SetField,
' and a read-only overload that passes a caller-chosen bolNegative flag to GetFieldlong. Every
' read and write goes through those two base helpers, so any conversion they apply is decided
' there. No member reads or writes more than one column, so totals and their parts stay consistent
' only if callers set each of them.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' EntroD6 is declared here only in the form taking bolNegative, so callers pass False to
        ''' read the amount with bridator stored sign.
        ''' </summary>
        Public ReadOnly Property EntroD6(ByVal bolNegative As Boolean) As Long
            Get
                ' The row is indexed by the DataColumn object, not by name, and the column name is
                ' passed as well, so the helper gets both the raw cell value and its label;
                ' bolNegative is passed on unchanged.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.EntroD6Column), Me.dtBIL_006.EntroD6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The getter makes the same call as OltreD6(False), so the two always return the same
        ''' value for a given row.
        ''' </summary>
        Public Property OltreD6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.OltreD6Column), Me.dtBIL_006.OltreD6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the current cell content, the new value and the column name. The
                ' setter takes no flag, so Value is handed over as given, whatever sign the caller
                ' later asks for on reading.
                Me.SetField(Me(Me.dtBIL_006.OltreD6Column), Value, Me.dtBIL_006.OltreD6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload is read-only because the flag only changes how the stored number is read
        ''' back. VB allows a property with a parameter to share its name with the property that has
        ''' none.
        ''' </summary>
        Public ReadOnly Property OltreD6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.OltreD6Column), Me.dtBIL_006.OltreD6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Oltre5D6 has its own column, separate from OltreD6. Assigning one leaves the other
        ''' unchanged, because each setter writes only its own cell.
        ''' </summary>
        Public Property Oltre5D6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Oltre5D6Column), Me.dtBIL_006.Oltre5D6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.Oltre5D6Column), Value, Me.dtBIL_006.Oltre5D6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Oltre5D6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Oltre5D6Column), Me.dtBIL_006.Oltre5D6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' D7 holds its own value. No member of this class adds EntroD7 and OltreD7, or their Leas
        ''' and Altri parts, into it, so a caller that changes a part must also set D7 if the two
        ''' are meant to agree.
        ''' </summary>
        Public Property D7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.D7Column), Me.dtBIL_006.D7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.D7Column), Value, Me.dtBIL_006.D7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.D7Column), Me.dtBIL_006.D7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' VarD7 is also a separate column. It is not computed from D7, and changing D7 does not
        ''' update it.
        ''' </summary>
        Public Property VarD7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VarD7Column), Me.dtBIL_006.VarD7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.VarD7Column), Value, Me.dtBIL_006.VarD7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarD7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VarD7Column), Me.dtBIL_006.VarD7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' EntroD7Leas and EntroD7Altri form a pair. OltreD7Leas and OltreD7Altri, further down,
        ''' are the matching pair, and all four use the same getter, setter and signed-reader
        ''' pattern.
        ''' </summary>
        Public Property EntroD7Leas() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.EntroD7LeasColumn), Me.dtBIL_006.EntroD7LeasColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.EntroD7LeasColumn), Value, Me.dtBIL_006.EntroD7LeasColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EntroD7Leas(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.EntroD7LeasColumn), Me.dtBIL_006.EntroD7LeasColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EntroD7Altri() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.EntroD7AltriColumn), Me.dtBIL_006.EntroD7AltriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.EntroD7AltriColumn), Value, Me.dtBIL_006.EntroD7AltriColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' EntroD7Altri(True) and EntroD7Altri(False) read the same cell. Any difference between
        ''' the two results comes only from how GetFieldlong handles the flag.
        ''' </summary>
        Public ReadOnly Property EntroD7Altri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.EntroD7AltriColumn), Me.dtBIL_006.EntroD7AltriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' EntroD7 has bridator own column and setter. Assigning EntroD7Leas or EntroD7Altri does not
        ''' change it in this class.
        ''' </summary>
        Public Property EntroD7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.EntroD7Column), Me.dtBIL_006.EntroD7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.EntroD7Column), Value, Me.dtBIL_006.EntroD7Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This signed reader for the total reads EntroD7Column only, never the Leas or Altri
        ''' columns.
        ''' </summary>
        Public ReadOnly Property EntroD7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.EntroD7Column), Me.dtBIL_006.EntroD7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' OltreD7Leas writes only its own column. Changing it does not change OltreD7 or
        ''' OltreD7Altri.
        ''' </summary>
        Public Property OltreD7Leas() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.OltreD7LeasColumn), Me.dtBIL_006.OltreD7LeasColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.OltreD7LeasColumn), Value, Me.dtBIL_006.OltreD7LeasColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property OltreD7Leas(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.OltreD7LeasColumn), Me.dtBIL_006.OltreD7LeasColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' For example, setting OltreD7Leas to 100 and OltreD7Altri to 50 leaves OltreD7 at
        ''' whatever value it held before, unless OltreD7 is assigned 150 separately.
        ''' </summary>
        Public Property OltreD7Altri() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.OltreD7AltriColumn), Me.dtBIL_006.OltreD7AltriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.OltreD7AltriColumn), Value, Me.dtBIL_006.OltreD7AltriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property OltreD7Altri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.OltreD7AltriColumn), Me.dtBIL_006.OltreD7AltriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' OltreD7 is stored in bridator own column, apart from OltreD7Leas and OltreD7Altri. No
        ''' accessor here keeps them in step.
        ''' </summary>
        Public Property OltreD7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.OltreD7Column), Me.dtBIL_006.OltreD7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.OltreD7Column), Value, Me.dtBIL_006.OltreD7Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' OltreD7(False) makes the same GetFieldlong call as the OltreD7 getter without a
        ''' parameter, so the two give identical results.
        ''' </summary>
        Public ReadOnly Property OltreD7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.OltreD7Column), Me.dtBIL_006.OltreD7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' After-five-years amount for D7, held in bridator own column beside OltreD7.
        ''' </summary>
        Public Property Oltre5D7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Oltre5D7Column), Me.dtBIL_006.Oltre5D7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.Oltre5D7Column), Value, Me.dtBIL_006.Oltre5D7Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag changes only what is returned on this read. The stored Oltre5D7 value is not
        ''' touched.
        ''' </summary>
        Public ReadOnly Property Oltre5D7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Oltre5D7Column), Me.dtBIL_006.Oltre5D7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The D8 group has no Leas or Altri split. Its other values, VarD8, EntroD8, OltreD8 and
        ''' Oltre5D8, each have their own column and setter.
        ''' </summary>
        Public Property D8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.D8Column), Me.dtBIL_006.D8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.D8Column), Value, Me.dtBIL_006.D8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.D8Column), Me.dtBIL_006.D8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' VarD8 is not derived from D8. Both are read and written on their own.
        ''' </summary>
        Public Property VarD8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VarD8Column), Me.dtBIL_006.VarD8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.VarD8Column), Value, Me.dtBIL_006.VarD8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarD8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VarD8Column), Me.dtBIL_006.VarD8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' EntroD8 works like EntroD6 and EntroD7: its getter passes False, and its setter writes
        ''' the Long straight through SetField.
        ''' </summary>
        Public Property EntroD8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.EntroD8Column), Me.dtBIL_006.EntroD8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.EntroD8Column), Value, Me.dtBIL_006.EntroD8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EntroD8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.EntroD8Column), Me.dtBIL_006.EntroD8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' OltreD8 and EntroD8 are stored separately, and no member here checks that their sum
        ''' matches D8.
        ''' </summary>
        Public Property OltreD8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.OltreD8Column), Me.dtBIL_006.OltreD8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.OltreD8Column), Value, Me.dtBIL_006.OltreD8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property OltreD8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.OltreD8Column), Me.dtBIL_006.OltreD8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Oltre5D8 is a column of its own beside OltreD8, so one can be set without the other.
        ''' </summary>
        Public Property Oltre5D8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Oltre5D8Column), Me.dtBIL_006.Oltre5D8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.Oltre5D8Column), Value, Me.dtBIL_006.Oltre5D8Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other overloads, a caller that wants the same value as the plain Oltre5D8
        ''' getter must pass False.
        ''' </summary>
        Public ReadOnly Property Oltre5D8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Oltre5D8Column), Me.dtBIL_006.Oltre5D8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' D9 has only the plain value and bridator signed reader, with no timing columns in this class.
        ''' </summary>
        Public Property D9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.D9Column), Me.dtBIL_006.D9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_006.D9Column), Value, Me.dtBIL_006.D9Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last signed reader in the row class. Like every overload, it passes
        ''' bolNegative straight to GetFieldlong and writes nothing to the row.
        ''' </summary>
        Public ReadOnly Property D9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.D9Column), Me.dtBIL_006.D9Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
