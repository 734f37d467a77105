' Defines a typed DataTable and row pair for one fixed record layout. The table builds its columns
' in a set order; string columns get a MaxLength, and every column gets five extended properties
' (ExtTipoCampoOrg, ExtLenCampoOrg, ExtLenDec, ExtTipoValidita, ExtDescrizioneOrg) that the
' table's indexed accessors read back. The row class wraps cells in typed properties: writing an
' empty value stores DBNull, reading DBNull returns an empty default, and string setters cut input
' with Left to the column length. NewX815ACFSocRow creates rows through the NewRowFromBuilder
' override, and a row joins the table only when AddX815ACFSocRow is called. Row properties reach
' cells through the table's column properties, so the dc fields must be assigned before any row
' property is used.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase
#Region " X815ACFSoc "

	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	Partial Public Class X815ACFSocDataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable
		
		''' <summary>
		''' Each block creates one column, sets its limits and metadata, then adds it to Columns.
		''' The add order fixes each column's ordinal, so reordering blocks changes positional
		''' access such as Rows(i)(n).
		''' </summary>
		Private Sub InitClass()
			' This String column has no MaxLength, so the DataTable accepts any length here, and
			' its ExtLenCampoOrg is 0.
			Me.dcX815_DB7602023TCO = New DataColumn("X815_DB7602023TCO", GetType(String), Nothing, System.Data.MappingType.Element)
			' These keys are read back by the ExtTipoCampoOrg to ExtDescrizioneOrg accessors
			' below. ExtendedProperties.Add throws if the key already exists, so each key is added
			' once per new column object.
			Me.dcX815_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
			Me.dcX815_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
			Me.dcX815_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO AC FORN. SOCIETA' (Contabilita')")
			Me.Columns.Add(dcX815_DB7602023TCO)
			Me.dcX815_FLAG = New DataColumn("X815_FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
			' MaxLength makes the DataTable reject a longer string with an ArgumentException. The
			' row setters cut input with Left to the same length so they stay within it.
			Me.dcX815_FLAG.MaxLength = 1
			Me.dcX815_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
			Me.dcX815_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
			Me.dcX815_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
			Me.Columns.Add(dcX815_FLAG)
			Me.dcX815_Chiave = New DataColumn("X815_Chiave", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcX815_Chiave.MaxLength = 2
			Me.dcX815_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
			Me.dcX815_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
			Me.dcX815_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
			Me.Columns.Add(dcX815_Chiave)
			Me.dcX815_CodFis = New DataColumn("X815_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcX815_CodFis.MaxLength = 11
			Me.dcX815_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
			Me.dcX815_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
			Me.dcX815_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
			Me.Columns.Add(dcX815_CodFis)
			Me.dcX815_SubIns = New DataColumn("X815_SubIns", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcX815_SubIns.MaxLength = 1
			Me.dcX815_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
			Me.dcX815_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
			Me.dcX815_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
			Me.Columns.Add(dcX815_SubIns)
			' DateTime columns carry no MaxLength. Here ExtLenCampoOrg 8 is metadata only and the
			' DataTable does not enforce it.
			Me.dcX815_IniPer = New DataColumn("X815_IniPer", GetType(DateTime), Nothing, System.Data.MappingType.Element)
			Me.dcX815_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
			Me.dcX815_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
			Me.dcX815_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
			Me.Columns.Add(dcX815_IniPer)
			Me.dcX815_FinPer = New DataColumn("X815_FinPer", GetType(DateTime), Nothing, System.Data.MappingType.Element)
			Me.dcX815_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
			Me.dcX815_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
			Me.dcX815_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
			Me.Columns.Add(dcX815_FinPer)
			Me.dcX815_Simulazione = New DataColumn("X815_Simulazione", GetType(Boolean), Nothing, System.Data.MappingType.Element)
			' With DefaultValue False, a new row starts at False rather than DBNull. The row
			' setter instead writes DBNull for False, so the cell can hold either, and the getter
			' returns False for both.
			Me.dcX815_Simulazione.DefaultValue = False
			Me.dcX815_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
			Me.dcX815_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
			Me.dcX815_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
			Me.Columns.Add(dcX815_Simulazione)
			Me.dcX815_TipoDich = New DataColumn("X815_TipoDich", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcX815_TipoDich.MaxLength = 1
			Me.dcX815_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
			Me.dcX815_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
			Me.dcX815_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
			Me.Columns.Add(dcX815_TipoDich)
			Me.dcX815_CodFisC = New DataColumn("X815_CodFisC", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcX815_CodFisC.MaxLength = 16
			Me.dcX815_CodFisC.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
			Me.dcX815_CodFisC.ExtendedProperties.Add("ExtLenCampoOrg", 16)
			Me.dcX815_CodFisC.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_CodFisC.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_CodFisC.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE CONDOMINIO (CHIAVE)")
			Me.Columns.Add(dcX815_CodFisC)
			Me.dcX815_CodFisF = New DataColumn("X815_CodFisF", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcX815_CodFisF.MaxLength = 16
			Me.dcX815_CodFisF.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
			Me.dcX815_CodFisF.ExtendedProperties.Add("ExtLenCampoOrg", 16)
			Me.dcX815_CodFisF.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_CodFisF.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_CodFisF.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice fiscale")
			Me.Columns.Add(dcX815_CodFisF)
			Me.dcX815_Cognome = New DataColumn("X815_Cognome", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcX815_Cognome.MaxLength = 40
			Me.dcX815_Cognome.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
			Me.dcX815_Cognome.ExtendedProperties.Add("ExtLenCampoOrg", 40)
			Me.dcX815_Cognome.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_Cognome.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_Cognome.ExtendedProperties.Add("ExtDescrizioneOrg", "Cognome/Denominazione")
			Me.Columns.Add(dcX815_Cognome)
			Me.dcX815_Nome = New DataColumn("X815_Nome", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcX815_Nome.MaxLength = 18
			Me.dcX815_Nome.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
			Me.dcX815_Nome.ExtendedProperties.Add("ExtLenCampoOrg", 18)
			Me.dcX815_Nome.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_Nome.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_Nome.ExtendedProperties.Add("ExtDescrizioneOrg", "Nome")
			Me.Columns.Add(dcX815_Nome)
			Me.dcX815_Sesso = New DataColumn("X815_Sesso", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcX815_Sesso.MaxLength = 1
			Me.dcX815_Sesso.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
			Me.dcX815_Sesso.ExtendedProperties.Add("ExtLenCampoOrg", 1)
			Me.dcX815_Sesso.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_Sesso.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_Sesso.ExtendedProperties.Add("ExtDescrizioneOrg", "Sesso (M/F)")
			Me.Columns.Add(dcX815_Sesso)
			Me.dcX815_DatNas = New DataColumn("X815_DatNas", GetType(DateTime), Nothing, System.Data.MappingType.Element)
			Me.dcX815_DatNas.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
			Me.dcX815_DatNas.ExtendedProperties.Add("ExtLenCampoOrg", 8)
			Me.dcX815_DatNas.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_DatNas.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_DatNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Data di nascita (GGMMAAAA)")
			Me.Columns.Add(dcX815_DatNas)
			Me.dcX815_CodComNas = New DataColumn("X815_CodComNas", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcX815_CodComNas.MaxLength = 4
			Me.dcX815_CodComNas.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
			Me.dcX815_CodComNas.ExtendedProperties.Add("ExtLenCampoOrg", 4)
			Me.dcX815_CodComNas.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_CodComNas.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_CodComNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
			Me.Columns.Add(dcX815_CodComNas)
			Me.dcX815_ComNas = New DataColumn("X815_ComNas", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcX815_ComNas.MaxLength = 28
			Me.dcX815_ComNas.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
			Me.dcX815_ComNas.ExtendedProperties.Add("ExtLenCampoOrg", 28)
			Me.dcX815_ComNas.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_ComNas.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_ComNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di nascita")
			Me.Columns.Add(dcX815_ComNas)
			Me.dcX815_ProNas = New DataColumn("X815_ProNas", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcX815_ProNas.MaxLength = 2
			Me.dcX815_ProNas.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
			Me.dcX815_ProNas.ExtendedProperties.Add("ExtLenCampoOrg", 2)
			Me.dcX815_ProNas.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_ProNas.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_ProNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia di nascita")
			Me.Columns.Add(dcX815_ProNas)
			' ExtLenCampoOrg 12 and ExtLenDec 2 are metadata only. The Decimal column itself puts
			' no limit on digits or scale.
			Me.dcX815_ImpAcq = New DataColumn("X815_ImpAcq", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.dcX815_ImpAcq.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
			Me.dcX815_ImpAcq.ExtendedProperties.Add("ExtLenCampoOrg", 12)
			Me.dcX815_ImpAcq.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_ImpAcq.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_ImpAcq.ExtendedProperties.Add("ExtDescrizioneOrg", "Importo compl. acquisti beni servizi")
			Me.Columns.Add(dcX815_ImpAcq)
			' ExtTipoCampoOrg is 2 here on a String column, the same code used above on the
			' DateTime and Decimal columns, so this code does not follow the column's .NET type.
			Me.dcX815_CodEst = New DataColumn("X815_CodEst", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcX815_CodEst.MaxLength = 3
			Me.dcX815_CodEst.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
			Me.dcX815_CodEst.ExtendedProperties.Add("ExtLenCampoOrg", 3)
			Me.dcX815_CodEst.ExtendedProperties.Add("ExtLenDec", 2)
			Me.dcX815_CodEst.ExtendedProperties.Add("ExtTipoValidita", 0)
			Me.dcX815_CodEst.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice stato estero")
			Me.Columns.Add(dcX815_CodEst)
			
		End Sub
		
		''' <summary>
		''' The column properties return the fields assigned in InitClass and are Nothing until
		''' those fields are set. Row properties depend on them to address cells.
		''' </summary>
		Public ReadOnly Property X815_DB7602023TCOColumn() As DataColumn
			Get
				Return Me.dcX815_DB7602023TCO
			End Get
		End Property
		Public ReadOnly Property X815_FLAGColumn() As DataColumn
			Get
				Return Me.dcX815_FLAG
			End Get
		End Property
		Public ReadOnly Property X815_ChiaveColumn() As DataColumn
			Get
				Return Me.dcX815_Chiave
			End Get
		End Property
		Public ReadOnly Property X815_CodFisColumn() As DataColumn
			Get
				Return Me.dcX815_CodFis
			End Get
		End Property
		Public ReadOnly Property X815_SubInsColumn() As DataColumn
			Get
				Return Me.dcX815_SubIns
			End Get
		End Property
		Public ReadOnly Property X815_IniPerColumn() As DataColumn
			Get
				Return Me.dcX815_IniPer
			End Get
		End Property
		Public ReadOnly Property X815_FinPerColumn() As DataColumn
			Get
				Return Me.dcX815_FinPer
			End Get
		End Property
		Public ReadOnly Property X815_SimulazioneColumn() As DataColumn
			Get
				Return Me.dcX815_Simulazione
			End Get
		End Property
		Public ReadOnly Property X815_TipoDichColumn() As DataColumn
			Get
				Return Me.dcX815_TipoDich
			End Get
		End Property
		Public ReadOnly Property X815_CodFisCColumn() As DataColumn
			Get
				Return Me.dcX815_CodFisC
			End Get
		End Property
		Public ReadOnly Property X815_CodFisFColumn() As DataColumn
			Get
				Return Me.dcX815_CodFisF
			End Get
		End Property
		Public ReadOnly Property X815_CognomeColumn() As DataColumn
			Get
				Return Me.dcX815_Cognome
			End Get
		End Property
		Public ReadOnly Property X815_NomeColumn() As DataColumn
			Get
				Return Me.dcX815_Nome
			End Get
		End Property
		Public ReadOnly Property X815_SessoColumn() As DataColumn
			Get
				Return Me.dcX815_Sesso
			End Get
		End Property
		Public ReadOnly Property X815_DatNasColumn() As DataColumn
			Get
				Return Me.dcX815_DatNas
			End Get
		End Property
		Public ReadOnly Property X815_CodComNasColumn() As DataColumn
			Get
				Return Me.dcX815_CodComNas
			End Get
		End Property
		Public ReadOnly Property X815_ComNasColumn() As DataColumn
			Get
				Return Me.dcX815_ComNas
			End Get
		End Property
		Public ReadOnly Property X815_ProNasColumn() As DataColumn
			Get
				Return Me.dcX815_ProNas
			End Get
		End Property
		Public ReadOnly Property X815_ImpAcqColumn() As DataColumn
			Get
				Return Me.dcX815_ImpAcq
			End Get
		End Property
		Public ReadOnly Property X815_CodEstColumn() As DataColumn
			Get
				Return Me.dcX815_CodEst
			End Get
		End Property
		
		''' <summary>
		''' Rows.Count also includes rows marked Deleted until AcceptChanges removes them, so this
		''' can be larger than the number of live rows.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		''' <summary>
		''' The cast holds because NewRowFromBuilder creates only X815ACFSocRow instances. The index
		''' is zero-based over Rows.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As X815ACFSocRow
			Get
				Return CType(Me.Rows(index), X815ACFSocRow)
			End Get
		End Property
		
		Public Overrides Function Clone() As DataTable
			' DataTable.Clone builds a new instance of the runtime type, so this cast holds. The
			' copy has bridator own DataColumn objects, and InitVars is run on it before it is
			' returned.
			Dim cln As X815ACFSocDataTable = CType(MyBase.Clone, X815ACFSocDataTable)
			cln.InitVars
			Return cln
		End Function
		
		''' <summary>
		''' NewRow goes through NewRowFromBuilder, so the cast succeeds and the row gets the column
		''' defaults. The row is detached and stays outside the table until AddX815ACFSocRow is
		''' called.
		''' </summary>
		Public Function NewX815ACFSocRow() As X815ACFSocRow
			Return CType(Me.NewRow, X815ACFSocRow)
		End Function
		
		''' <summary>
		''' Rows.Remove drops the row outright instead of marking it Deleted, so a later
		''' change-tracking pass never sees this row as a deletion.
		''' </summary>
		Public Sub RemoveX815ACFSocRow(ByVal row As X815ACFSocRow)
			Me.Rows.Remove(row)
		End Sub
		
		''' <summary>
		''' Rows.Add throws if the row is already in a table or was created by another table.
		''' Columns the caller left unset keep their defaults.
		''' </summary>
		Public Sub AddX815ACFSocRow(ByVal row As X815ACFSocRow)
			Me.Rows.Add(row)
		End Sub
		
		''' <summary>
		''' Enumerates Rows as Object, so callers must cast each item to X815ACFSocRow.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		''' <summary>
		''' DataTable.NewRow calls this hook. Without it, rows would be plain DataRow objects, and
		''' the casts in NewX815ACFSocRow and Item would fail.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New X815ACFSocRow(builder)
		End Function
		
		''' <summary>
		''' DataTable uses this type when it builds row arrays, so it must match the type that
		''' NewRowFromBuilder creates.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(X815ACFSocRow)
		End Function
		
		''' <summary>
		''' Works on any DataColumn, and an ExtendedProperties lookup of a missing key returns
		''' Nothing, which CType turns into 0. For example, ExtTipoCampoOrg(X815_CognomeColumn)
		''' returns 4.
		''' </summary>
		Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
			Get
				Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"),Integer)
			End Get
		End Property
		
		''' <summary>
		''' For example, passing X815_CodFisColumn returns 11, the same value InitClass used for
		''' that column's MaxLength.
		''' </summary>
		Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
			Get
				Return CType(dc.ExtendedProperties("ExtLenCampoOrg"),Integer)
			End Get
		End Property
		
		''' <summary>
		''' Every column in InitClass sets ExtLenDec to 2, so the result is 2 for all of them,
		''' whatever their type.
		''' </summary>
		Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
			Get
				Return CType(dc.ExtendedProperties("ExtLenDec"),Integer)
			End Get
		End Property
		
		Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
			Get
				Return CType(dc.ExtendedProperties("ExtTipoValidita"),Integer)
			End Get
		End Property
		
		''' <summary>
		''' This fixed constant is not computed from the columns, so changing any column's length in
		''' InitClass leaves it unchanged.
		''' </summary>
		Public ReadOnly Property RetLenTab As Integer 
			Get
				Return 181
			End Get
		End Property
		
		''' <summary>
		''' Returns Nothing for a column that has no ExtDescrizioneOrg key.
		''' </summary>
		Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
			Get
				Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"),String)
			End Get
		End Property
		
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Partial Public Class X815ACFSocRow
		Inherits DataRow
		''' <summary>
		''' The typed table is set once in the constructor, so each property uses it without
		''' recasting Me.Table.
		''' </summary>
		Private dtX815ACFSoc As X815ACFSocDataTable
		
		''' <summary>
		''' Only code in this assembly can call this, normally through NewRowFromBuilder. The
		''' builder ties the row to its creating table, which makes the cast below hold.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			Me.dtX815ACFSoc = CType(Me.Table,X815ACFSocDataTable)
		End Sub
		
		Public Property X815_DB7602023TCO() As String
			Get
				' A DBNull cell fails the String cast with an InvalidCastException, which is
				' caught so an empty cell reads as "".
				Try
					Return CType(Me(Me.dtX815ACFSoc.X815_DB7602023TCOColumn),String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set
				If (value = "") Then
					Me(Me.dtX815ACFSoc.X815_DB7602023TCOColumn) = System.Convert.DBNull
				Else
					Me(Me.dtX815ACFSoc.X815_DB7602023TCOColumn) = Left(value,0)
				End If
			End Set
		End Property
		
		Public Property X815_FLAG() As String
			Get
				Try
					Return CType(Me(Me.dtX815ACFSoc.X815_FLAGColumn),String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set
				' In Visual Basic, Nothing compares equal to "", so both a null and an empty
				' string clear the cell to DBNull. The getter turns DBNull back into "", so an
				' empty value keeps bridator meaning across a round trip.
				If (value = "") Then
					Me(Me.dtX815ACFSoc.X815_FLAGColumn) = System.Convert.DBNull
				Else
					' Left keeps the value within MaxLength 1. For example, "MX" is stored as "M".
					Me(Me.dtX815ACFSoc.X815_FLAGColumn) = Left(value,1)
				End If
			End Set
		End Property
		
		Public Property X815_Chiave() As String
			Get
				Try
					' The getter turns DBNull into "", so a caller cannot tell an empty cell from
					' an empty string.
					Return CType(Me(Me.dtX815ACFSoc.X815_ChiaveColumn),String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set
				If (value = "") Then
					Me(Me.dtX815ACFSoc.X815_ChiaveColumn) = System.Convert.DBNull
				Else
					' Left keeps the value within MaxLength 2. For example, "ABC" is stored as
					' "AB", so the extra character is lost silently instead of raising an error.
					Me(Me.dtX815ACFSoc.X815_ChiaveColumn) = Left(value,2)
				End If
			End Set
		End Property
		
		Public Property X815_CodFis() As String
			Get
				Try
					Return CType(Me(Me.dtX815ACFSoc.X815_CodFisColumn),String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set
				If (value = "") Then
					Me(Me.dtX815ACFSoc.X815_CodFisColumn) = System.Convert.DBNull
				Else
					' Left keeps the value within MaxLength 11. For example, "ABCDEFGHIJKLMN" (14
					' characters) is stored as "ABCDEFGHIJK".
					Me(Me.dtX815ACFSoc.X815_CodFisColumn) = Left(value,11)
				End If
			End Set
		End Property
		
		Public Property X815_SubIns() As String
			Get
				Try
					Return CType(Me(Me.dtX815ACFSoc.X815_SubInsColumn),String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set
				If (value = "") Then
					Me(Me.dtX815ACFSoc.X815_SubInsColumn) = System.Convert.DBNull
				Else
					' Left keeps the value within MaxLength 1, so only the first character is
					' stored.
					Me(Me.dtX815ACFSoc.X815_SubInsColumn) = Left(value,1)
				End If
			End Set
		End Property
		
		Public Property X815_IniPer() As DateTime
			Get
				Try
					' A DBNull cell fails the DateTime cast, and the catch returns DateTime(0),
					' zero ticks, as the empty value.
					Return CType(Me(Me.dtX815ACFSoc.X815_IniPerColumn),DateTime)
				Catch e As InvalidCastException
					Return New DateTime(0)
				End Try
			End Get
			Set
				' DateTime(0) is the empty marker in both directions. Writing that exact instant
				' stores DBNull, so it cannot be kept as a real date.
				If (value = New DateTime(0)) Then
					Me(Me.dtX815ACFSoc.X815_IniPerColumn) = System.Convert.DBNull
				Else
					Me(Me.dtX815ACFSoc.X815_IniPerColumn) = value
				End If
			End Set
		End Property
		
		Public Property X815_FinPer() As DateTime
			Get
				Try
					' Works like X815_IniPer: an unset or DBNull cell reads as DateTime(0), not as
					' an error.
					Return CType(Me(Me.dtX815ACFSoc.X815_FinPerColumn),DateTime)
				Catch e As InvalidCastException
					Return New DateTime(0)
				End Try
			End Get
			Set
				' Writing DateTime(0) clears the cell to DBNull. Any other value is stored
				' unchanged, with no check against X815_IniPer.
				If (value = New DateTime(0)) Then
					Me(Me.dtX815ACFSoc.X815_FinPerColumn) = System.Convert.DBNull
				Else
					Me(Me.dtX815ACFSoc.X815_FinPerColumn) = value
				End If
			End Set
		End Property
		
		Public Property X815_Simulazione() As Boolean
			Get
				Try
					' Casting DBNull to Boolean throws an InvalidCastException, so both DBNull and
					' the column default read back as False.
					Return CType(Me(Me.dtX815ACFSoc.X815_SimulazioneColumn),Boolean)
				Catch e As InvalidCastException
					Return  False
				End Try
			End Get
			Set
				' False is written as DBNull, so after a write through this setter the cell holds
				' only True or DBNull. A test such as IsNull on this column therefore treats False
				' as null.
				If (value = False) Then
					Me(Me.dtX815ACFSoc.X815_SimulazioneColumn) = System.Convert.DBNull
				Else
					Me(Me.dtX815ACFSoc.X815_SimulazioneColumn) = value
				End If
			End Set
		End Property
		
		Public Property X815_TipoDich() As String
			Get
				Try
					Return CType(Me(Me.dtX815ACFSoc.X815_TipoDichColumn),String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set
				If (value = "") Then
					Me(Me.dtX815ACFSoc.X815_TipoDichColumn) = System.Convert.DBNull
				Else
					' Left keeps the value within MaxLength 1. For example, "AB" is stored as "A".
					Me(Me.dtX815ACFSoc.X815_TipoDichColumn) = Left(value,1)
				End If
			End Set
		End Property
		
		Public Property X815_CodFisC() As String
			Get
				Try
					Return CType(Me(Me.dtX815ACFSoc.X815_CodFisCColumn),String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set
				If (value = "") Then
					Me(Me.dtX815ACFSoc.X815_CodFisCColumn) = System.Convert.DBNull
				Else
					' Left keeps the value within MaxLength 16, and a shorter value is stored
					' unchanged with no padding.
					Me(Me.dtX815ACFSoc.X815_CodFisCColumn) = Left(value,16)
				End If
			End Set
		End Property
		
		
	End Class
	
#End Region

End Class
