' Gives the nested row type of the ds760_087 dataset one typed property per column of the
' dt760_087 table, which the row reaches through its dt760_087 member. Each getter reads the raw
' field through the row's default indexer, keyed by the column object. It hands that field and the
' column's name to a base-class helper: GetFieldShort, GetFieldDec or GetFieldlong. Each setter
' passes the current field, the new value and the column name to the base SetField. Most columns
' also get a read-only overload taking bolNegative, which forwards the flag to the same helper,
' while the plain getter always forwards False. No property touches another property's column, so
' no call order between them is needed.
Option Strict Off
Option Explicit On

Partial Public Class ds760_087
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _760_087Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		''' <summary>
		''' The only Short column, read through GetFieldShort, which takes no sign flag, and there
		''' is no bolNegative overload for this field.
		''' </summary>
		Public Property B_CalTotale As Short
			Get
				' The value and bridator ColumnName come from the same column object. When copying this
				' pattern for a new field, change both references together, or the helper gets one
				' column's value under another column's name.
				Return Me.GetFieldShort(Me(Me.dt760_087.B_CalTotaleColumn), Me.dt760_087.B_CalTotaleColumn.ColumnName)
			End Get
			Set(ByVal value As Short)
				' The arguments go in a fixed order: the field's current content, then the new
				' value, then the column name. Every setter in this class uses the same order.
				Me.SetField(Me(Me.dt760_087.B_CalTotaleColumn), value, Me.dt760_087.B_CalTotaleColumn.ColumnName)
			End Set
		End Property

        ''' <summary>
        ''' B_Totale is declared twice, once read-write and once read-only with a Boolean parameter.
        ''' VB accepts these as property overloads because their parameter lists differ.
        ''' </summary>
        Public Property B_Totale As Decimal
            Get
                ' Passing False makes this getter return the same as B_Totale(False); the other
                ' treatment is reachable only through the overload.
                Return Me.GetFieldDec(Me(Me.dt760_087.B_TotaleColumn), Me.dt760_087.B_TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_087.B_TotaleColumn), value, Me.dt760_087.B_TotaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Being ReadOnly, B_Totale(True) = x does not compile, so every write to this column goes
        ''' through the parameterless setter.
        ''' </summary>
        Public ReadOnly Property B_Totale(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is forwarded unchanged; its effect on the result is decided inside
                ' GetFieldDec, not here.
                Return Me.GetFieldDec(Me(Me.dt760_087.B_TotaleColumn), Me.dt760_087.B_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' A count-style Long column: GetFieldlong in the getter, and the same three-argument
        ''' SetField in the setter.
        ''' </summary>
        Public Property C_NumRA As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_087.C_NumRAColumn), Me.dt760_087.C_NumRAColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dt760_087.C_NumRAColumn), value, Me.dt760_087.C_NumRAColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Reads the same C_NumRAColumn as the read-write form; only the flag passed to
		''' GetFieldlong differs.
		''' </summary>
		Public ReadOnly Property C_NumRA(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_087.C_NumRAColumn), Me.dt760_087.C_NumRAColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The Decimal pattern of B_Totale applied to C_RAColumn. The C_NumRx and C_Rx properties
		''' below repeat this pairing for the B, H, L, M, O and W columns.
		''' </summary>
		Public Property C_RA As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_RAColumn), Me.dt760_087.C_RAColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.SetField(Me(Me.dt760_087.C_RAColumn), value, Me.dt760_087.C_RAColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_RA(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_RAColumn), Me.dt760_087.C_RAColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property C_NumRB As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_087.C_NumRBColumn), Me.dt760_087.C_NumRBColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dt760_087.C_NumRBColumn), value, Me.dt760_087.C_NumRBColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_NumRB(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_087.C_NumRBColumn), Me.dt760_087.C_NumRBColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Setting C_RB writes only C_RBColumn; C_NumRB and C_Totale keep their stored values.
		''' </summary>
		Public Property C_RB As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_RBColumn), Me.dt760_087.C_RBColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.SetField(Me(Me.dt760_087.C_RBColumn), value, Me.dt760_087.C_RBColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_RB(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_RBColumn), Me.dt760_087.C_RBColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' C_Totale has its own column, and nothing in this class computes it from the C_Rx fields.
		''' A value assigned here is stored as given, and the caller must keep it consistent.
		''' </summary>
		Public Property C_Totale As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_TotaleColumn), Me.dt760_087.C_TotaleColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.SetField(Me(Me.dt760_087.C_TotaleColumn), value, Me.dt760_087.C_TotaleColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_Totale(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_TotaleColumn), Me.dt760_087.C_TotaleColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Each block references only its own column. Adding a column therefore needs a new getter
		''' and setter pair, plus the overload if the flag is wanted.
		''' </summary>
		Public Property C_NumRH As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_087.C_NumRHColumn), Me.dt760_087.C_NumRHColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dt760_087.C_NumRHColumn), value, Me.dt760_087.C_NumRHColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_NumRH(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_087.C_NumRHColumn), Me.dt760_087.C_NumRHColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property C_RH As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_RHColumn), Me.dt760_087.C_RHColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.SetField(Me(Me.dt760_087.C_RHColumn), value, Me.dt760_087.C_RHColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_RH(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_RHColumn), Me.dt760_087.C_RHColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' GetFieldlong receives False here and bolNegative in the overload below; a Long field
		''' with any content is read the same way apart from that flag.
		''' </summary>
		Public Property C_NumRL As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_087.C_NumRLColumn), Me.dt760_087.C_NumRLColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dt760_087.C_NumRLColumn), value, Me.dt760_087.C_NumRLColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_NumRL(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_087.C_NumRLColumn), Me.dt760_087.C_NumRLColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property C_RL As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_RLColumn), Me.dt760_087.C_RLColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.SetField(Me(Me.dt760_087.C_RLColumn), value, Me.dt760_087.C_RLColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_RL(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_RLColumn), Me.dt760_087.C_RLColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The column object is looked up through dt760_087 on every access rather than cached in
		''' the row, so each call uses whatever column that member currently exposes.
		''' </summary>
		Public Property C_NumRM As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_087.C_NumRMColumn), Me.dt760_087.C_NumRMColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dt760_087.C_NumRMColumn), value, Me.dt760_087.C_NumRMColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_NumRM(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_087.C_NumRMColumn), Me.dt760_087.C_NumRMColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property C_RM As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_RMColumn), Me.dt760_087.C_RMColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.SetField(Me(Me.dt760_087.C_RMColumn), value, Me.dt760_087.C_RMColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_RM(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_RMColumn), Me.dt760_087.C_RMColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property C_NumRO As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_087.C_NumROColumn), Me.dt760_087.C_NumROColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dt760_087.C_NumROColumn), value, Me.dt760_087.C_NumROColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_NumRO(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_087.C_NumROColumn), Me.dt760_087.C_NumROColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' In the read-write form the column reference appears twice in the getter and twice in the
		''' setter; all four must name C_ROColumn.
		''' </summary>
		Public Property C_RO As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_ROColumn), Me.dt760_087.C_ROColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.SetField(Me(Me.dt760_087.C_ROColumn), value, Me.dt760_087.C_ROColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_RO(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_ROColumn), Me.dt760_087.C_ROColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property C_NumRW As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_087.C_NumRWColumn), Me.dt760_087.C_NumRWColumn.ColumnName, False)
			End Get
			Set(ByVal value As Long)
				Me.SetField(Me(Me.dt760_087.C_NumRWColumn), value, Me.dt760_087.C_NumRWColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_NumRW(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt760_087.C_NumRWColumn), Me.dt760_087.C_NumRWColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' The last of the count and amount pairs; the C_FraRx properties that follow are
		''' Decimal-only.
		''' </summary>
		Public Property C_RW As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_RWColumn), Me.dt760_087.C_RWColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.SetField(Me(Me.dt760_087.C_RWColumn), value, Me.dt760_087.C_RWColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_RW(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_RWColumn), Me.dt760_087.C_RWColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' No C_NumFra count column goes with C_FraRA or C_FraRB; each is a single Decimal property
		''' with its own read-only overload.
		''' </summary>
		Public Property C_FraRA As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_FraRAColumn), Me.dt760_087.C_FraRAColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.SetField(Me(Me.dt760_087.C_FraRAColumn), value, Me.dt760_087.C_FraRAColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_FraRA(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_FraRAColumn), Me.dt760_087.C_FraRAColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property C_FraRB As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_FraRBColumn), Me.dt760_087.C_FraRBColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				Me.SetField(Me(Me.dt760_087.C_FraRBColumn), value, Me.dt760_087.C_FraRBColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property C_FraRB(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_FraRBColumn), Me.dt760_087.C_FraRBColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' C_FraRH has only the read-write form, so every read of it passes False to GetFieldDec.
		''' </summary>
		Public Property C_FraRH As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt760_087.C_FraRHColumn), Me.dt760_087.C_FraRHColumn.ColumnName, False)
			End Get
			Set(ByVal value As Decimal)
				' The Decimal goes straight to SetField with C_FraRHColumn; as with every setter
				' here, no check is made in this class before the call.
				Me.SetField(Me(Me.dt760_087.C_FraRHColumn), value, Me.dt760_087.C_FraRHColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class
