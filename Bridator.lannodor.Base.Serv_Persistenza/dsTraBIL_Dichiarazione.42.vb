' Gives each row of the BIL_005 table typed read and write access to its FILLER30 through FILLER48
' columns, by adding properties to the partial row class nested in the partial dataset. Every
' getter reads the cell through the row's indexer, using a column object taken from dtBIL_005, and
' hands both the raw value and the column name to a type-specific helper of DataRowBase. Every
' setter hands the cell, the new value and the name to SetField. Long and Decimal columns, except
' FILLER48, also get a read-only overload that takes a Boolean and passes it straight on to the
' same helper. The properties keep no fields of their own; all state lives in the underlying row.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		''' <summary>
		''' This is the parameterless form of an overloaded pair. A caller writing row.FILLER30
		''' reaches this read/write property, while row.FILLER30(True) or row.FILLER30(False)
		''' resolves to the read-only overload below, so a value can be assigned only through this
		''' form.
		''' </summary>
		Public Property FILLER30() As Long
            Get
                ' Me(column) uses the DataRow indexer keyed by the DataColumn, so the object
                ' handed over is the cell's current stored value. Any conversion to Long, and the
                ' handling of a null cell, happen inside GetFieldlong rather than here.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER30Column), Me.dtBIL_005.FILLER30Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writes go through SetField instead of assigning Me(column) directly, and the
                ' column name is passed alongside the cell exactly as the getter passes it.
                Me.SetField(Me(Me.dtBIL_005.FILLER30Column), Value, Me.dtBIL_005.FILLER30Column.ColumnName)
            End Set
        End Property
		
		''' <summary>
		''' The bolNegative flag is not interpreted here; it is forwarded unchanged as the third
		''' argument of GetFieldlong. Whatever it changes about the returned value is decided by
		''' that helper, so this result can differ from the parameterless getter only through that
		''' helper's logic.
		''' </summary>
		Public ReadOnly Property FILLER30(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER30Column), Me.dtBIL_005.FILLER30Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property FILLER31() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER31Column), Me.dtBIL_005.FILLER31Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER31Column), Value, Me.dtBIL_005.FILLER31Column.ColumnName)
            End Set
        End Property
		
		Public ReadOnly Property FILLER31(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER31Column), Me.dtBIL_005.FILLER31Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property FILLER32() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER32Column), Me.dtBIL_005.FILLER32Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER32Column), Value, Me.dtBIL_005.FILLER32Column.ColumnName)
            End Set
        End Property
		
		Public ReadOnly Property FILLER32(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER32Column), Me.dtBIL_005.FILLER32Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Decimal columns use GetFieldDec instead of GetFieldlong. Changing a column's type means
		''' changing the property type, the helper and the setter's parameter together, and also the
		''' overload taking bolNegative, which must keep the same return type.
		''' </summary>
		Public Property FILLER33() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtBIL_005.FILLER33Column), Me.dtBIL_005.FILLER33Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtBIL_005.FILLER33Column), Value, Me.dtBIL_005.FILLER33Column.ColumnName)
            End Set
        End Property
		
		Public ReadOnly Property FILLER33(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dtBIL_005.FILLER33Column), Me.dtBIL_005.FILLER33Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Short columns such as this one, FILLER37 and FILLER46 have no bolNegative overload, so
		''' FILLER34(True) does not compile. Their getter calls GetFieldShort with only the cell and
		''' the column name.
		''' </summary>
		Public Property FILLER34() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dtBIL_005.FILLER34Column), Me.dtBIL_005.FILLER34Column.ColumnName)
			End Get
			Set
                ' With no parameter list on Set, Visual Basic supplies an implicit parameter named
                ' Value of the property's type (Short), so this line behaves like the setters that
                ' declare ByVal Value explicitly.
                Me.SetField(Me(Me.dtBIL_005.FILLER34Column), Value, Me.dtBIL_005.FILLER34Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' For a column of type Long, row.FILLER35 = 7 stores 7 via SetField, and reading
		''' row.FILLER35 afterwards returns GetFieldlong's conversion of that same cell.
		''' </summary>
		Public Property FILLER35() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER35Column), Me.dtBIL_005.FILLER35Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER35Column), Value, Me.dtBIL_005.FILLER35Column.ColumnName)
            End Set
        End Property
		
		Public ReadOnly Property FILLER35(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER35Column), Me.dtBIL_005.FILLER35Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property FILLER36() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtBIL_005.FILLER36Column), Me.dtBIL_005.FILLER36Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtBIL_005.FILLER36Column), Value, Me.dtBIL_005.FILLER36Column.ColumnName)
            End Set
        End Property
		
		Public ReadOnly Property FILLER36(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dtBIL_005.FILLER36Column), Me.dtBIL_005.FILLER36Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Like FILLER34, this Short column exposes only the read/write form, with no overload
		''' taking a flag.
		''' </summary>
		Public Property FILLER37() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dtBIL_005.FILLER37Column), Me.dtBIL_005.FILLER37Column.ColumnName)
			End Get
			Set
                ' This setter also relies on the implicit Value parameter, typed Short here.
                Me.SetField(Me(Me.dtBIL_005.FILLER37Column), Value, Me.dtBIL_005.FILLER37Column.ColumnName)
			End Set
		End Property
		
		Public Property FILLER38() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER38Column), Me.dtBIL_005.FILLER38Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER38Column), Value, Me.dtBIL_005.FILLER38Column.ColumnName)
            End Set
        End Property
		
		Public ReadOnly Property FILLER38(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER38Column), Me.dtBIL_005.FILLER38Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property FILLER39() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER39Column), Me.dtBIL_005.FILLER39Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER39Column), Value, Me.dtBIL_005.FILLER39Column.ColumnName)
            End Set
        End Property
		
		Public ReadOnly Property FILLER39(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER39Column), Me.dtBIL_005.FILLER39Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property FILLER40() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER40Column), Me.dtBIL_005.FILLER40Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER40Column), Value, Me.dtBIL_005.FILLER40Column.ColumnName)
            End Set
        End Property
		
		Public ReadOnly Property FILLER40(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER40Column), Me.dtBIL_005.FILLER40Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property FILLER41() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER41Column), Me.dtBIL_005.FILLER41Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER41Column), Value, Me.dtBIL_005.FILLER41Column.ColumnName)
            End Set
        End Property
		
		Public ReadOnly Property FILLER41(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER41Column), Me.dtBIL_005.FILLER41Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property FILLER42() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER42Column), Me.dtBIL_005.FILLER42Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER42Column), Value, Me.dtBIL_005.FILLER42Column.ColumnName)
            End Set
        End Property
		
		Public ReadOnly Property FILLER42(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER42Column), Me.dtBIL_005.FILLER42Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property FILLER43() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER43Column), Me.dtBIL_005.FILLER43Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER43Column), Value, Me.dtBIL_005.FILLER43Column.ColumnName)
            End Set
        End Property
		
		Public ReadOnly Property FILLER43(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER43Column), Me.dtBIL_005.FILLER43Column.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property FILLER44() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER44Column), Me.dtBIL_005.FILLER44Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER44Column), Value, Me.dtBIL_005.FILLER44Column.ColumnName)
            End Set
        End Property
		
		Public ReadOnly Property FILLER44(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER44Column), Me.dtBIL_005.FILLER44Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' FILLER45 is the last Decimal column that has the bolNegative overload; FILLER48 below
		''' has only the read/write form.
		''' </summary>
		Public Property FILLER45() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtBIL_005.FILLER45Column), Me.dtBIL_005.FILLER45Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtBIL_005.FILLER45Column), Value, Me.dtBIL_005.FILLER45Column.ColumnName)
            End Set
        End Property
		
		Public ReadOnly Property FILLER45(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dtBIL_005.FILLER45Column), Me.dtBIL_005.FILLER45Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' This is the third Short column, with the same shape as FILLER34 and FILLER37: read/write
		''' only, served by GetFieldShort.
		''' </summary>
		Public Property FILLER46() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dtBIL_005.FILLER46Column), Me.dtBIL_005.FILLER46Column.ColumnName)
			End Get
			Set
                Me.SetField(Me(Me.dtBIL_005.FILLER46Column), Value, Me.dtBIL_005.FILLER46Column.ColumnName)
			End Set
		End Property
		
		Public Property FILLER47() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER47Column), Me.dtBIL_005.FILLER47Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.FILLER47Column), Value, Me.dtBIL_005.FILLER47Column.ColumnName)
            End Set
        End Property
		
		Public ReadOnly Property FILLER47(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER47Column), Me.dtBIL_005.FILLER47Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Only read/write access exists for this column: row.FILLER48(True) has no matching
		''' overload, unlike every Long and Decimal column above it.
		''' </summary>
		Public Property FILLER48() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtBIL_005.FILLER48Column), Me.dtBIL_005.FILLER48Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' Value is already a Decimal, so SetField receives it without a narrowing
                ' conversion. As in the other setters, the cell expression Me(column) is evaluated
                ' before the call, so SetField is given the value about to be replaced.
                Me.SetField(Me(Me.dtBIL_005.FILLER48Column), Value, Me.dtBIL_005.FILLER48Column.ColumnName)
            End Set
        End Property
		
	End Class
	
End Class
