' Exposes each numeric column of table 760_072 as an Int64 property on the typed row, routing
' every read through the base helper GetFieldlong and every write through SetField. Most columns
' get two members with the same name: a read-write property whose getter passes False as the last
' argument, and a read-only overload that takes that Boolean from the caller. The two forms differ
' only in that argument. Every call goes from DataRow.Item, through the column object reached via
' dt760_072, to the base helper, together with that column's ColumnName. Option Strict Off lets
' implicit narrowing and late-bound conversions compile in this file.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase

    Partial Public Class _760_072Row
        Inherits DataRowBase
		'*** Elenco Variabili ***
		'**************************

        Public Shadows ReadOnly Property ProvNoCompAltro(ByVal bolNegative As Boolean) As Int64
            Get
                ' Every accessor here reaches bridator column through dt760_072, so that field must
                ' refer to this row's own table before any of them is read or written.
                ' DataRow.Item throws ArgumentException when given a column from another table.
                Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.ProvNoCompAltroColumn), Me.dt760_072.ProvNoCompAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

		''' <summary>
		''' Shadows hides every base member named ProvNoCompDaRQ, whatever bridator parameters. Code that
		''' holds this row as a DataRowBase reaches the base members, not these; the same holds for
		''' each pair below.
		''' </summary>
		Public Shadows Property ProvNoCompDaRQ() As Int64
			Get
				' The getter reads the raw Object from DataRow.Item and passes it, with the column
				' name, to GetFieldlong. Because the Boolean is fixed at False, this read returns
				' the same thing as ProvNoCompDaRQ(False).
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.ProvNoCompDaRQColumn), Me.dt760_072.ProvNoCompDaRQColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				' SetField receives the cell's current value, the new Int64 and the column name in
				' that order. Whether and how the row changes is decided in the base class, not
				' here.
				MyBase.SetField(Me.Item(Me.dt760_072.ProvNoCompDaRQColumn), value, Me.dt760_072.ProvNoCompDaRQColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' VB allows properties to be overloaded by parameter list. Writing
		''' row.ProvNoCompDaRQ(True) binds here, and row.ProvNoCompDaRQ with no argument binds to
		''' the read-write form. This overload has no setter, so any assignment must go through the
		''' parameterless form.
		''' </summary>
		Public Shadows ReadOnly Property ProvNoCompDaRQ(ByVal bolNegative As Boolean) As Int64
			Get
				' The caller's Boolean is passed through unchanged. This is the only point where
				' the two overloads differ.
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.ProvNoCompDaRQColumn), Me.dt760_072.ProvNoCompDaRQColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same pattern as ProvNoCompDaRQ. The column is looked up through dt760_072 on every call,
		''' so the row caches nothing and each read sees whatever DataRow.Item returns at that
		''' moment.
		''' </summary>
		Public Shadows Property ProvNoCompUnico() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.ProvNoCompUnicoColumn), Me.dt760_072.ProvNoCompUnicoColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				' An assignment to this property always calls SetField, even when the new value
				' equals the stored one; any comparison happens in the base class.
				MyBase.SetField(Me.Item(Me.dt760_072.ProvNoCompUnicoColumn), value, Me.dt760_072.ProvNoCompUnicoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Read-only overload for ProvNoCompUnico, with the flag supplied by the caller.
		''' </summary>
		Public Shadows ReadOnly Property ProvNoCompUnico(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.ProvNoCompUnicoColumn), Me.dt760_072.ProvNoCompUnicoColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Column names come from each DataColumn's ColumnName rather than from string literals. If
		''' a column is renamed in the table's schema, these calls pick up the new name without
		''' edits here.
		''' </summary>
		Public Shadows Property DiffCambiDim() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DiffCambiDimColumn), Me.dt760_072.DiffCambiDimColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				' If the column is read-only or has constraints, the exception, if one is raised,
				' comes from the DataRow machinery reached by SetField. This property does not
				' catch it.
				MyBase.SetField(Me.Item(Me.dt760_072.DiffCambiDimColumn), value, Me.dt760_072.DiffCambiDimColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property DiffCambiDim(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DiffCambiDimColumn), Me.dt760_072.DiffCambiDimColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Each getter and setter pair in this class must use the same Column member in all three
		''' of its positions. Pointing Item at one column and ColumnName at another would pass
		''' mismatched value and name to the base helpers.
		''' </summary>
		Public Shadows Property PlusvPartEs_DivSucc() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.PlusvPartEs_DivSuccColumn), Me.dt760_072.PlusvPartEs_DivSuccColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				MyBase.SetField(Me.Item(Me.dt760_072.PlusvPartEs_DivSuccColumn), value, Me.dt760_072.PlusvPartEs_DivSuccColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property PlusvPartEs_DivSucc(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.PlusvPartEs_DivSuccColumn), Me.dt760_072.PlusvPartEs_DivSuccColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Both forms for this column read the same cell, so a value written through the setter is
		''' what both getters see next.
		''' </summary>
		Public Shadows Property PlusvPartEs_BlackLis() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.PlusvPartEs_BlackLisColumn), Me.dt760_072.PlusvPartEs_BlackLisColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				MyBase.SetField(Me.Item(Me.dt760_072.PlusvPartEs_BlackLisColumn), value, Me.dt760_072.PlusvPartEs_BlackLisColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property PlusvPartEs_BlackLis(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.PlusvPartEs_BlackLisColumn), Me.dt760_072.PlusvPartEs_BlackLisColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same read-write shape as the properties above; only the column reached through dt760_072
		''' changes.
		''' </summary>
		Public Shadows Property PlusvPartEs_Unico() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.PlusvPartEs_UnicoColumn), Me.dt760_072.PlusvPartEs_UnicoColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				MyBase.SetField(Me.Item(Me.dt760_072.PlusvPartEs_UnicoColumn), value, Me.dt760_072.PlusvPartEs_UnicoColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property PlusvPartEs_Unico(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.PlusvPartEs_UnicoColumn), Me.dt760_072.PlusvPartEs_UnicoColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Because the property type is Int64, assigning Nothing in VB gives 0. The value that
		''' reaches SetField is then 0, not DBNull.
		''' </summary>
		Public Shadows Property DivIncassati() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DivIncassatiColumn), Me.dt760_072.DivIncassatiColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				MyBase.SetField(Me.Item(Me.dt760_072.DivIncassatiColumn), value, Me.dt760_072.DivIncassatiColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property DivIncassati(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DivIncassatiColumn), Me.dt760_072.DivIncassatiColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same pair structure; the getter fixes the Boolean at False.
		''' </summary>
		Public Shadows Property DivEsclusi_DivSucc() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DivEsclusi_DivSuccColumn), Me.dt760_072.DivEsclusi_DivSuccColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				MyBase.SetField(Me.Item(Me.dt760_072.DivEsclusi_DivSuccColumn), value, Me.dt760_072.DivEsclusi_DivSuccColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property DivEsclusi_DivSucc(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DivEsclusi_DivSuccColumn), Me.dt760_072.DivEsclusi_DivSuccColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Read-write accessor for its column, following the same SetField and GetFieldlong calls
		''' as its neighbours.
		''' </summary>
		Public Shadows Property DivInc_BlackList() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DivInc_BlackListColumn), Me.dt760_072.DivInc_BlackListColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				MyBase.SetField(Me.Item(Me.dt760_072.DivInc_BlackListColumn), value, Me.dt760_072.DivInc_BlackListColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property DivInc_BlackList(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DivInc_BlackListColumn), Me.dt760_072.DivInc_BlackListColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same pattern; adding a new column means repeating this pair with the matching Column
		''' member and Shadows.
		''' </summary>
		Public Shadows Property DivEscl_BlackList() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DivEscl_BlackListColumn), Me.dt760_072.DivEscl_BlackListColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				MyBase.SetField(Me.Item(Me.dt760_072.DivEscl_BlackListColumn), value, Me.dt760_072.DivEscl_BlackListColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property DivEscl_BlackList(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DivEscl_BlackListColumn), Me.dt760_072.DivEscl_BlackListColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same pattern. The declared type is Int64, so a caller reading this property gets a
		''' 64-bit integer whatever numeric type the underlying DataColumn holds; the conversion
		''' happens in GetFieldlong.
		''' </summary>
		Public Shadows Property UtiliInt_BlackList() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.UtiliInt_BlackListColumn), Me.dt760_072.UtiliInt_BlackListColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				MyBase.SetField(Me.Item(Me.dt760_072.UtiliInt_BlackListColumn), value, Me.dt760_072.UtiliInt_BlackListColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property UtiliInt_BlackList(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.UtiliInt_BlackListColumn), Me.dt760_072.UtiliInt_BlackListColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Read-write accessor; reads go through GetFieldlong with False.
		''' </summary>
		Public Shadows Property EsclInt_BlackList() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.EsclInt_BlackListColumn), Me.dt760_072.EsclInt_BlackListColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				MyBase.SetField(Me.Item(Me.dt760_072.EsclInt_BlackListColumn), value, Me.dt760_072.EsclInt_BlackListColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property EsclInt_BlackList(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.EsclInt_BlackListColumn), Me.dt760_072.EsclInt_BlackListColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same pair structure for this column.
		''' </summary>
		Public Shadows Property DivEsclusi_BlackList() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DivEsclusi_BlackListColumn), Me.dt760_072.DivEsclusi_BlackListColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				MyBase.SetField(Me.Item(Me.dt760_072.DivEsclusi_BlackListColumn), value, Me.dt760_072.DivEsclusi_BlackListColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property DivEsclusi_BlackList(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DivEsclusi_BlackListColumn), Me.dt760_072.DivEsclusi_BlackListColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same pattern as the properties above.
		''' </summary>
		Public Shadows Property IntEsclusi_BlackList() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.IntEsclusi_BlackListColumn), Me.dt760_072.IntEsclusi_BlackListColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				MyBase.SetField(Me.Item(Me.dt760_072.IntEsclusi_BlackListColumn), value, Me.dt760_072.IntEsclusi_BlackListColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property IntEsclusi_BlackList(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.IntEsclusi_BlackListColumn), Me.dt760_072.IntEsclusi_BlackListColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same pattern as the properties above.
		''' </summary>
		Public Shadows Property DivEsclusi_Unico() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DivEsclusi_UnicoColumn), Me.dt760_072.DivEsclusi_UnicoColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				MyBase.SetField(Me.Item(Me.dt760_072.DivEsclusi_UnicoColumn), value, Me.dt760_072.DivEsclusi_UnicoColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property DivEsclusi_Unico(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.DivEsclusi_UnicoColumn), Me.dt760_072.DivEsclusi_UnicoColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same pair structure; the read-only overload follows.
		''' </summary>
		Public Shadows Property UtiPrivUnico() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.UtiPrivUnicoColumn), Me.dt760_072.UtiPrivUnicoColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				MyBase.SetField(Me.Item(Me.dt760_072.UtiPrivUnicoColumn), value, Me.dt760_072.UtiPrivUnicoColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property UtiPrivUnico(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.UtiPrivUnicoColumn), Me.dt760_072.UtiPrivUnicoColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Read-write accessor followed by its Boolean overload, like the others.
		''' </summary>
		Public Shadows Property ReddAgevDaCTRLT() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.ReddAgevDaCTRLTColumn), Me.dt760_072.ReddAgevDaCTRLTColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				MyBase.SetField(Me.Item(Me.dt760_072.ReddAgevDaCTRLTColumn), value, Me.dt760_072.ReddAgevDaCTRLTColumn.ColumnName)
			End Set
		End Property

		Public Shadows ReadOnly Property ReddAgevDaCTRLT(ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.ReddAgevDaCTRLTColumn), Me.dt760_072.ReddAgevDaCTRLTColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' This column has only the read-write form. Its reads always pass False, and no overload
		''' here lets a caller pass the Boolean for this column.
		''' </summary>
		Public Shadows Property ReddEsenteAltro() As Int64
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_072.ReddEsenteAltroColumn), Me.dt760_072.ReddEsenteAltroColumn.ColumnName, False)
			End Get
			Set(ByVal value As Int64)
				' Last setter in the class; it uses the same SetField argument order as every
				' other setter here.
				MyBase.SetField(Me.Item(Me.dt760_072.ReddEsenteAltroColumn), value, Me.dt760_072.ReddEsenteAltroColumn.ColumnName)
			End Set
		End Property

    End Class

End Class
