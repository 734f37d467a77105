' Adds typed properties to the generated row class of the _BIL_001 table, one property per column.
' Each getter reads the cell by indexing the row with the column object exposed by dtBIL_001. It
' then passes that value and the column's name to a type-specific reader inherited from
' DataRowBase: GetFieldString, GetFieldShort or GetFieldlong. Each setter passes the same indexed
' cell, the new value and the column name to SetField. The properties keep no state of their own;
' every read and write goes straight to the row. So the row must belong to a table that defines
' all these columns.
Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Periodo
	Inherits DataSetBase
#Region " Classi "
#Region " _BIL_001Row "
Partial Public Class _BIL_001Row
	Inherits DataRowBase

#Region " Proprietà Strutture Calcolate "
	''' <summary>
	''' Indexing the row by bridator DataColumn gives DBNull.Value for an empty cell, not Nothing, and
	''' throws on a deleted row. The column name is taken from the column object rather than typed
	''' as text, so renaming a column in the table keeps these calls in step.
	''' </summary>
	Public Property NomePresComi As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.NomePresComiColumn), Me.dtBIL_001.NomePresComiColumn.ColumnName)
		End Get
		Set(Value As String)
			' SetField gets three arguments in a fixed order: the cell's current content, read
			' through the same column indexer as the getter, then the new value, then the column
			' name. Every setter in this class follows this pattern, so a change to SetField's
			' signature affects them all.
			SetField(Me(Me.dtBIL_001.NomePresComiColumn), Value, Me.dtBIL_001.NomePresComiColumn.ColumnName)
		End Set
	End Property

	''' <summary>
	''' The presidency fields are split across separate columns, such as NomePresComi and
	''' CodAnaPresComi here. Each property reads and writes only its own column, so setting the name
	''' never fills in the code or the reverse.
	''' </summary>
	Public Property CodAnaPresComi As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.CodAnaPresComiColumn), Me.dtBIL_001.CodAnaPresComiColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.CodAnaPresComiColumn), Value, Me.dtBIL_001.CodAnaPresComiColumn.ColumnName)
		End Set
	End Property

	Public Property CognPresCons As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.CognPresConsColumn), Me.dtBIL_001.CognPresConsColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.CognPresConsColumn), Value, Me.dtBIL_001.CognPresConsColumn.ColumnName)
		End Set
	End Property

	Public Property NomePresCons As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.NomePresConsColumn), Me.dtBIL_001.NomePresConsColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.NomePresConsColumn), Value, Me.dtBIL_001.NomePresConsColumn.ColumnName)
		End Set
	End Property

	Public Property CodAnaPresCons As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.CodAnaPresConsColumn), Me.dtBIL_001.CodAnaPresConsColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.CodAnaPresConsColumn), Value, Me.dtBIL_001.CodAnaPresConsColumn.ColumnName)
		End Set
	End Property

	''' <summary>
	''' The reviewer fields RevisoCognome, RevisoNome and CodAnaRev are independent columns, like
	''' the presidency fields above. Nothing here requires all three to be set together.
	''' </summary>
	Public Property RevisoCognome As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.RevisoCognomeColumn), Me.dtBIL_001.RevisoCognomeColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.RevisoCognomeColumn), Value, Me.dtBIL_001.RevisoCognomeColumn.ColumnName)
		End Set
	End Property

	Public Property RevisoNome As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.RevisoNomeColumn), Me.dtBIL_001.RevisoNomeColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.RevisoNomeColumn), Value, Me.dtBIL_001.RevisoNomeColumn.ColumnName)
		End Set
	End Property

	Public Property CodAnaRev As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.CodAnaRevColumn), Me.dtBIL_001.CodAnaRevColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.CodAnaRevColumn), Value, Me.dtBIL_001.CodAnaRevColumn.ColumnName)
		End Set
	End Property

	Public Property SegreCognome As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.SegreCognomeColumn), Me.dtBIL_001.SegreCognomeColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.SegreCognomeColumn), Value, Me.dtBIL_001.SegreCognomeColumn.ColumnName)
		End Set
	End Property

	Public Property SegreNome As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.SegreNomeColumn), Me.dtBIL_001.SegreNomeColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.SegreNomeColumn), Value, Me.dtBIL_001.SegreNomeColumn.ColumnName)
		End Set
	End Property

	''' <summary>
	''' Modalita is the only Short column in this class, so its getter uses GetFieldShort rather
	''' than GetFieldString. Its setter passes a Short to the same SetField call name used by the
	''' string properties.
	''' </summary>
	Public Property Modalita As Short
		Get
			Return GetFieldShort(Me(Me.dtBIL_001.ModalitaColumn), Me.dtBIL_001.ModalitaColumn.ColumnName)
		End Get
		Set(Value As Short)
			SetField(Me(Me.dtBIL_001.ModalitaColumn), Value, Me.dtBIL_001.ModalitaColumn.ColumnName)
		End Set
	End Property

	''' <summary>
	''' CodUfficio, SubCodUfficio and DesUfficio are three separate columns, each written on its
	''' own. A caller changing the office code must also set the description if the two are meant to
	''' match.
	''' </summary>
	Public Property CodUfficio As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.CodUfficioColumn), Me.dtBIL_001.CodUfficioColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.CodUfficioColumn), Value, Me.dtBIL_001.CodUfficioColumn.ColumnName)
		End Set
	End Property

	Public Property SubCodUfficio As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.SubCodUfficioColumn), Me.dtBIL_001.SubCodUfficioColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.SubCodUfficioColumn), Value, Me.dtBIL_001.SubCodUfficioColumn.ColumnName)
		End Set
	End Property

	Public Property DesUfficio As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.DesUfficioColumn), Me.dtBIL_001.DesUfficioColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.DesUfficioColumn), Value, Me.dtBIL_001.DesUfficioColumn.ColumnName)
		End Set
	End Property

	''' <summary>
	''' The province code and bridator description in DesPro2 are written independently, so keeping them
	''' consistent is up to the caller.
	''' </summary>
	Public Property CodPro2 As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.CodPro2Column), Me.dtBIL_001.CodPro2Column.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.CodPro2Column), Value, Me.dtBIL_001.CodPro2Column.ColumnName)
		End Set
	End Property

	Public Property DesPro2 As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.DesPro2Column), Me.dtBIL_001.DesPro2Column.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.DesPro2Column), Value, Me.dtBIL_001.DesPro2Column.ColumnName)
		End Set
	End Property

	Public Property NumRea2 As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.NumRea2Column), Me.dtBIL_001.NumRea2Column.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.NumRea2Column), Value, Me.dtBIL_001.NumRea2Column.ColumnName)
		End Set
	End Property

	Public Property Autorizzazione As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.AutorizzazioneColumn), Me.dtBIL_001.AutorizzazioneColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.AutorizzazioneColumn), Value, Me.dtBIL_001.AutorizzazioneColumn.ColumnName)
		End Set
	End Property

	''' <summary>
	''' DataSottAll is typed as String, so these accessors do no date parsing or formatting. The
	''' text comes back in whatever form it was written.
	''' </summary>
	Public Property DataSottAll As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.DataSottAllColumn), Me.dtBIL_001.DataSottAllColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.DataSottAllColumn), Value, Me.dtBIL_001.DataSottAllColumn.ColumnName)
		End Set
	End Property

	''' <summary>
	''' CodComSottAll and ComSottAll are written independently, as with the province pair above.
	''' Updating one leaves the other as it was.
	''' </summary>
	Public Property CodComSottAll As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.CodComSottAllColumn), Me.dtBIL_001.CodComSottAllColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.CodComSottAllColumn), Value, Me.dtBIL_001.CodComSottAllColumn.ColumnName)
		End Set
	End Property

	Public Property ComSottAll As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.ComSottAllColumn), Me.dtBIL_001.ComSottAllColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.ComSottAllColumn), Value, Me.dtBIL_001.ComSottAllColumn.ColumnName)
		End Set
	End Property

	''' <summary>
	''' DataRegVerb, like DataSottAll, holds a date as plain text with no conversion in this class.
	''' </summary>
	Public Property DataRegVerb As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.DataRegVerbColumn), Me.dtBIL_001.DataRegVerbColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.DataRegVerbColumn), Value, Me.dtBIL_001.DataRegVerbColumn.ColumnName)
		End Set
	End Property

	Public Property NumRegVerb As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.NumRegVerbColumn), Me.dtBIL_001.NumRegVerbColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.NumRegVerbColumn), Value, Me.dtBIL_001.NumRegVerbColumn.ColumnName)
		End Set
	End Property

	''' <summary>
	''' The square brackets only mark CodicePratica as an identifier. The property and column names
	''' are the same as without them.
	''' </summary>
	Public Property [CodicePratica] As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.[CodicePraticaColumn]), Me.dtBIL_001.[CodicePraticaColumn].ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.[CodicePraticaColumn]), Value, Me.dtBIL_001.[CodicePraticaColumn].ColumnName)
		End Set
	End Property

	''' <summary>
	''' The parameterless getter always passes False as GetFieldlong's third argument. Reading
	''' PagineNI therefore gives the same result as reading PagineNI(False).
	''' </summary>
	Public Property PagineNI As Long
		Get
			Return GetFieldlong(Me(Me.dtBIL_001.PagineNIColumn), Me.dtBIL_001.PagineNIColumn.ColumnName, False)
		End Get
		Set(Value As Long)
			' Only reading takes the bolNegative flag; writing has no such argument and hands the
			' Long straight to SetField.
			SetField(Me(Me.dtBIL_001.PagineNIColumn), Value, Me.dtBIL_001.PagineNIColumn.ColumnName)
		End Set
	End Property

	''' <summary>
	''' Visual Basic allows this read-only property to share its name with the read-write one above
	''' because its parameter list differs. PagineNI(True) forwards True to GetFieldlong, and any
	''' other difference from PagineNI depends on how GetFieldlong treats that flag.
	''' </summary>
	Public ReadOnly Property PagineNI(bolNegative As Boolean) As Long
		Get
			Return GetFieldlong(Me(Me.dtBIL_001.PagineNIColumn), Me.dtBIL_001.PagineNIColumn.ColumnName, bolNegative)
		End Get
	End Property

	''' <summary>
	''' CognPresDir and NomePresDir are the last pair of separate surname and first-name columns.
	''' Like the other pairs, each is read and written through its own column with no link between
	''' them.
	''' </summary>
	Public Property CognPresDir As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.CognPresDirColumn), Me.dtBIL_001.CognPresDirColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.CognPresDirColumn), Value, Me.dtBIL_001.CognPresDirColumn.ColumnName)
		End Set
	End Property

	Public Property NomePresDir As String
		Get
			Return GetFieldString(Me(Me.dtBIL_001.NomePresDirColumn), Me.dtBIL_001.NomePresDirColumn.ColumnName)
		End Get
		Set(Value As String)
			SetField(Me(Me.dtBIL_001.NomePresDirColumn), Value, Me.dtBIL_001.NomePresDirColumn.ColumnName)
		End Set
	End Property

#End Region

End Class
#End Region

#End Region

End Class
