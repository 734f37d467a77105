Imports System.Data.SqlClient
Imports System.Text
Imports System.Xml.Schema
Imports System.Xml.XPath

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraSC
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class X801AnagraRow
		Inherits System.Data.DataRow

		Public Property X801_VarResI5() As Boolean
			Get
				' Casting DBNull to Boolean throws InvalidCastException, which is how a null
				' cell reads as False; any other exception still propagates to the caller.
				Try
					Return CType(Me(Me.dtX801Anagra.X801_VarResI5Column), Boolean)
				Catch e As InvalidCastException
					' The literal 0 converts to False.
					Return 0
				End Try
			End Get
			Set(ByVal Value As Boolean)
				' False is written as DBNull, so a stored False and a never-set flag read back
				' alike; no row ever holds an explicit False in this column.
				If Value = False Then
					Me(Me.dtX801Anagra.X801_VarResI5Column) = System.Convert.DBNull
				Else
					' Only True ever reaches the column.
					Me(Me.dtX801Anagra.X801_VarResI5Column) = Value
				End If
			End Set
		End Property

		Public Property X801_CodFisInc5() As String
			Get
				Try
					' A null cell reads as "", the same value the setter turns into DBNull, so
					' empty and null are one state for every text field of this row.
					Return CType(Me(Me.dtX801Anagra.X801_CodFisInc5Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				' In Visual Basic a Nothing string compares equal to "", so both Nothing and
				' the empty string clear the column to DBNull.
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_CodFisInc5Column) = System.Convert.DBNull
				Else
					' Left cuts silently to the field width and never pads: a 20-character
					' input keeps bridator first 16 characters, while a 10-character one stays 10.
					Me(Me.dtX801Anagra.X801_CodFisInc5Column) = Left(Value, 16)
				End If
			End Set
		End Property

		Public Property X801_CognomeInc5() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_CognomeInc5Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_CognomeInc5Column) = System.Convert.DBNull
				Else
					' 38-character width; longer input is cut rather than rejected, so nothing
					' signals the loss.
					Me(Me.dtX801Anagra.X801_CognomeInc5Column) = Left(Value, 38)
				End If
			End Set
		End Property

		Public Property X801_NomeInc5() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_NomeInc5Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_NomeInc5Column) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_NomeInc5Column) = Left(Value, 20)
				End If
			End Set
		End Property

		Public Property X801_SessoInc5() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_SessoInc5Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_SessoInc5Column) = System.Convert.DBNull
				Else
					' One character; a 3-character input keeps only bridator first character.
					Me(Me.dtX801Anagra.X801_SessoInc5Column) = Left(Value, 1)
				End If
			End Set
		End Property

		Public Property X801_DatNasInc5() As Date
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_DatNasInc5Column), Date)
				Catch e As InvalidCastException
					Return New Date(0)
				End Try
			End Get
			Set(ByVal Value As Date)
				' New Date(0) is tick 0, the same value the getter returns for a null cell, so
				' assigning it clears the column and the pair round-trips.
				If Value = New Date(0) Then
					Me(Me.dtX801Anagra.X801_DatNasInc5Column) = System.Convert.DBNull
				Else
					' The value is stored as given, time part included; only tick 0 counts as
					' empty.
					Me(Me.dtX801Anagra.X801_DatNasInc5Column) = Value
				End If
			End Set
		End Property

		Public Property X801_CodComNasInc5() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_CodComNasInc5Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_CodComNasInc5Column) = System.Convert.DBNull
				Else
					' 4-character width; a 6-character input keeps bridator first 4.
					Me(Me.dtX801Anagra.X801_CodComNasInc5Column) = Left(Value, 4)
				End If
			End Set
		End Property

		Public Property X801_ComNasInc5() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_ComNasInc5Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_ComNasInc5Column) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_ComNasInc5Column) = Left(Value, 28)
				End If
			End Set
		End Property

		Public Property X801_ProNasInc5() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_ProNasInc5Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_ProNasInc5Column) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_ProNasInc5Column) = Left(Value, 2)
				End If
			End Set
		End Property

		Public Property X801_TipoSoggInc5() As Decimal
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_TipoSoggInc5Column), Decimal)
				Catch e As InvalidCastException
					Return 0
				End Try
			End Get
			Set(ByVal Value As Decimal)
				' Zero doubles as "no value": assigning 0 stores DBNull and the getter turns
				' DBNull back into 0, so a real zero is never kept in this column.
				If Value = 0 Then
					Me(Me.dtX801Anagra.X801_TipoSoggInc5Column) = System.Convert.DBNull
				Else
					' Any non-zero value, negative or fractional, is stored unchanged.
					Me(Me.dtX801Anagra.X801_TipoSoggInc5Column) = Value
				End If
			End Set
		End Property

		Public Property X801_CodComResInc5() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_CodComResInc5Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_CodComResInc5Column) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_CodComResInc5Column) = Left(Value, 4)
				End If
			End Set
		End Property

		Public Property X801_ComResInc5() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_ComResInc5Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_ComResInc5Column) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_ComResInc5Column) = Left(Value, 28)
				End If
			End Set
		End Property

		Public Property X801_ProResInc5() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_ProResInc5Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_ProResInc5Column) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_ProResInc5Column) = Left(Value, 2)
				End If
			End Set
		End Property

		Public Property X801_CapResInc5() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_CapResInc5Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_CapResInc5Column) = System.Convert.DBNull
				Else
					' 5-character width; shorter input is stored as is, without padding to 5.
					Me(Me.dtX801Anagra.X801_CapResInc5Column) = Left(Value, 5)
				End If
			End Set
		End Property

		Public Property X801_IndResInc5() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_IndResInc5Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_IndResInc5Column) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_IndResInc5Column) = Left(Value, 30)
				End If
			End Set
		End Property

		Public Property X801_Filler15() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_Filler15Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_Filler15Column) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_Filler15Column) = Left(Value, 4)
				End If
			End Set
		End Property

		Public Property X801_Filler16() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_Filler16Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_Filler16Column) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_Filler16Column) = Left(Value, 10)
				End If
			End Set
		End Property

		Public Property X801_IntErroriCont() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_IntErroriContColumn), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_IntErroriContColumn) = System.Convert.DBNull
				Else
					' One character; only the first character of a longer flag value is kept.
					Me(Me.dtX801Anagra.X801_IntErroriContColumn) = Left(Value, 1)
				End If
			End Set
		End Property

		Public Property X801_IntErroriContIRAP() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_IntErroriContIRAPColumn), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_IntErroriContIRAPColumn) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_IntErroriContIRAPColumn) = Left(Value, 1)
				End If
			End Set
		End Property

		Public Property X801_IntErroriContCNM() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_IntErroriContCNMColumn), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_IntErroriContCNMColumn) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_IntErroriContCNMColumn) = Left(Value, 1)
				End If
			End Set
		End Property

		Public Property X801_TelefonoS() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_TelefonoSColumn), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_TelefonoSColumn) = System.Convert.DBNull
				Else
					' Same 14-character width as the fax and the other phone fields; a
					' 15-digit number loses bridator last digit.
					Me(Me.dtX801Anagra.X801_TelefonoSColumn) = Left(Value, 14)
				End If
			End Set
		End Property

		Public Property X801_Fax() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_FaxColumn), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_FaxColumn) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_FaxColumn) = Left(Value, 14)
				End If
			End Set
		End Property

		Public Property X801_TelefonoR() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_TelefonoRColumn), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_TelefonoRColumn) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_TelefonoRColumn) = Left(Value, 14)
				End If
			End Set
		End Property

		Public Property X801_TelefonoInc() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_TelefonoIncColumn), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_TelefonoIncColumn) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_TelefonoIncColumn) = Left(Value, 14)
				End If
			End Set
		End Property

		Public Property X801_TelefonoInc2() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_TelefonoInc2Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_TelefonoInc2Column) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_TelefonoInc2Column) = Left(Value, 14)
				End If
			End Set
		End Property

		Public Property X801_TelefonoInc3() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_TelefonoInc3Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_TelefonoInc3Column) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_TelefonoInc3Column) = Left(Value, 14)
				End If
			End Set
		End Property

		Public Property X801_TelefonoInc4() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_TelefonoInc4Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_TelefonoInc4Column) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_TelefonoInc4Column) = Left(Value, 14)
				End If
			End Set
		End Property

		Public Property X801_TelefonoInc5() As String
			Get
				Try
					Return CType(Me(Me.dtX801Anagra.X801_TelefonoInc5Column), String)
				Catch e As InvalidCastException
					Return ""
				End Try
			End Get
			Set(ByVal Value As String)
				If Value = "" Then
					Me(Me.dtX801Anagra.X801_TelefonoInc5Column) = System.Convert.DBNull
				Else
					Me(Me.dtX801Anagra.X801_TelefonoInc5Column) = Left(Value, 14)
				End If
			End Set
		End Property


	End Class

End Class
