' Presents one row of the 760_125 table as typed properties, each reading and writing its own
' column through helper methods on the row. Every getter fetches the raw cell with Me.Item on the
' column object held by dt760_125 and hands it, with the column's name, to GetFieldString,
' GetFieldDec or GetFieldlong. Every setter passes the current cell, the new value and the column
' name to SetField. Each numeric column except S_EccSoci also has a read-only overload taking
' bolNegative, and the plain getter behaves as that overload called with False. Sesso's setter is
' the only one that filters its input before writing.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class ds760_125
    Inherits DataSetBase
#Region " Class 760_125DataTable. "

    Partial Public Class _760_125Row
        Inherits DataRowBase

		''' <summary>
		''' The date is held as a String, as are OraVarCar and DatNas. No parsing or formatting
		''' happens in this class, so the text stored is exactly the text assigned.
		''' </summary>
		Public Property DatVarCar() As String
			Get
				' The column object is looked up on dt760_125 on every access and nothing is
				' cached in the row. Adding a column means adding both its column accessor on the
				' table and a property here.
				Return Me.GetFieldString(Me.Item(Me.dt760_125.DatVarCarColumn), Me.dt760_125.DatVarCarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				' SetField takes the current cell value first, then the new value, then the column
				' name. Every setter in this class keeps that argument order, and a new property
				' should copy it.
				Me.SetField(Me.Item(Me.dt760_125.DatVarCarColumn), Value, Me.dt760_125.DatVarCarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVarCar() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.OraVarCarColumn), Me.dt760_125.OraVarCarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.OraVarCarColumn), Value, Me.dt760_125.OraVarCarColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Apart from Sesso, no setter in this class validates bridator value. Whatever is assigned is
		''' handed straight to SetField.
		''' </summary>
		Public Property CodFis() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.CodFisColumn), Me.dt760_125.CodFisColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.CodFisColumn), Value, Me.dt760_125.CodFisColumn.ColumnName)
			End Set
		End Property

		Public Property DenCogn() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.DenCognColumn), Me.dt760_125.DenCognColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.DenCognColumn), Value, Me.dt760_125.DenCognColumn.ColumnName)
			End Set
		End Property

		Public Property Nome() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.NomeColumn), Me.dt760_125.NomeColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.NomeColumn), Value, Me.dt760_125.NomeColumn.ColumnName)
			End Set
		End Property

		Public Property SocFid() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.SocFidColumn), Me.dt760_125.SocFidColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.SocFidColumn), Value, Me.dt760_125.SocFidColumn.ColumnName)
			End Set
		End Property

		Public Property DatNas() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.DatNasColumn), Me.dt760_125.DatNasColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.DatNasColumn), Value, Me.dt760_125.DatNasColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Worked cases for the setter below: Split on " |M|F" yields the three entries " ", "M"
		''' and "F". So "M", "F" and a single space are stored. "m" is rejected because the match is
		''' exact and case-sensitive, and "MF" is rejected because it is not a whole entry.
		''' </summary>
		Public Property Sesso() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.SessoColumn), Me.dt760_125.SessoColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
                ' The check is a whole-entry test against " |M|F". A value is stored only if it
                ' equals one of the entries of that string.
                If Value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(Value.ToString()) Then
					' A rejected value only shows a message box. No exception is thrown and the
					' field keeps bridator previous value, so the caller gets no signal that the
					' assignment was dropped. A Nothing value skips the check and clears the
					' column.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella 760_125", Value.ToString()))
				Else
					Me.SetField(Me.Item(Me.dt760_125.SessoColumn), Value, Me.dt760_125.SessoColumn.ColumnName)
				End If
			End Set
		End Property

		''' <summary>
		''' Birth place is spread over CodComNas, ComNas and ProNas. No setter keeps these three
		''' consistent, and each assignment writes only its own column.
		''' </summary>
		Public Property CodComNas() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.CodComNasColumn), Me.dt760_125.CodComNasColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.CodComNasColumn), Value, Me.dt760_125.CodComNasColumn.ColumnName)
			End Set
		End Property

		Public Property ComNas() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.ComNasColumn), Me.dt760_125.ComNasColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.ComNasColumn), Value, Me.dt760_125.ComNasColumn.ColumnName)
			End Set
		End Property

		Public Property ProNas() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.ProNasColumn), Me.dt760_125.ProNasColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.ProNasColumn), Value, Me.dt760_125.ProNasColumn.ColumnName)
			End Set
		End Property

		Public Property Pref() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.PrefColumn), Me.dt760_125.PrefColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.PrefColumn), Value, Me.dt760_125.PrefColumn.ColumnName)
			End Set
		End Property

		Public Property Tel() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.TelColumn), Me.dt760_125.TelColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.TelColumn), Value, Me.dt760_125.TelColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Residence is likewise split across CodComRes, ComRes, ProRes, CapRes and IndRes, each
		''' written independently with no cross-check.
		''' </summary>
		Public Property CodComRes() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.CodComResColumn), Me.dt760_125.CodComResColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.CodComResColumn), Value, Me.dt760_125.CodComResColumn.ColumnName)
			End Set
		End Property

		Public Property ComRes() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.ComResColumn), Me.dt760_125.ComResColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.ComResColumn), Value, Me.dt760_125.ComResColumn.ColumnName)
			End Set
		End Property

		Public Property ProRes() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.ProResColumn), Me.dt760_125.ProResColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.ProResColumn), Value, Me.dt760_125.ProResColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Because the value is kept as a String, leading zeros survive. No length or digit check
		''' is made here.
		''' </summary>
		Public Property CapRes() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.CapResColumn), Me.dt760_125.CapResColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.CapResColumn), Value, Me.dt760_125.CapResColumn.ColumnName)
			End Set
		End Property

		Public Property IndRes() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.IndResColumn), Me.dt760_125.IndResColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.IndResColumn), Value, Me.dt760_125.IndResColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Reads through GetFieldDec with bolNegative fixed to False, so this getter returns the
		''' same as PartUtili(False) below. The setter hands the Decimal to SetField unchanged, with
		''' no range check.
		''' </summary>
		Public Property PartUtili() As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(Me.dt760_125.PartUtiliColumn), Me.dt760_125.PartUtiliColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me.Item(Me.dt760_125.PartUtiliColumn), Value, Me.dt760_125.PartUtiliColumn.ColumnName)
			End Set
		End Property

        ''' <summary>
        ''' VB overloads the property by its parameter. PartUtili(True) and PartUtili(False) differ
        ''' only in the flag forwarded to GetFieldDec, and what the flag changes is decided there.
        ''' It is ReadOnly, so writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property PartUtili(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec( _
                    Me.Item(Me.dt760_125.PartUtiliColumn), _
                    Me.dt760_125.PartUtiliColumn.ColumnName, _
                    bolNegative _
                    )
            End Get
        End Property

		''' <summary>
		''' Same pattern as PartUtili: GetFieldDec with False on read, and an unchecked Decimal on
		''' write.
		''' </summary>
		Public Property PartPerd() As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(Me.dt760_125.PartPerdColumn), Me.dt760_125.PartPerdColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me.Item(Me.dt760_125.PartPerdColumn), Value, Me.dt760_125.PartPerdColumn.ColumnName)
			End Set
		End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldDec for the PartPerd column. It has no setter.
        ''' </summary>
        Public ReadOnly Property PartPerd(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec( _
                    Me.Item(Me.dt760_125.PartPerdColumn), _
                    Me.dt760_125.PartPerdColumn.ColumnName, _
                    bolNegative _
                    )
            End Get
        End Property

		''' <summary>
		''' Unlike PartUtili and PartPerd, this column and PerdNoCompIll are read and written as
		''' String. No numeric conversion happens in this class.
		''' </summary>
		Public Property PerdIll() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.PerdIllColumn), Me.dt760_125.PerdIllColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.PerdIllColumn), Value, Me.dt760_125.PerdIllColumn.ColumnName)
			End Set
		End Property

		Public Property PerdNoCompIll() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt760_125.PerdNoCompIllColumn), Me.dt760_125.PerdNoCompIllColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(Me.dt760_125.PerdNoCompIllColumn), Value, Me.dt760_125.PerdNoCompIllColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The S_ columns are Long and read through GetFieldlong rather than GetFieldDec. The
		''' parameterless getter fixes bolNegative to False.
		''' </summary>
		Public Property S_PatrNetto() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_125.S_PatrNettoColumn), Me.dt760_125.S_PatrNettoColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(Me.dt760_125.S_PatrNettoColumn), Value, Me.dt760_125.S_PatrNettoColumn.ColumnName)
			End Set
		End Property

        ''' <summary>
        ''' Same column as S_PatrNetto above, but the caller chooses the flag passed to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S_PatrNetto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                    Me.Item(Me.dt760_125.S_PatrNettoColumn), _
                    Me.dt760_125.S_PatrNettoColumn.ColumnName, _
                    bolNegative _
                    )
            End Get
        End Property

		''' <summary>
		''' Follows the S_PatrNetto pattern: a Long through GetFieldlong with False, and SetField on
		''' write.
		''' </summary>
		Public Property S_Perdita() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_125.S_PerditaColumn), Me.dt760_125.S_PerditaColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(Me.dt760_125.S_PerditaColumn), Value, Me.dt760_125.S_PerditaColumn.ColumnName)
			End Set
		End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong for S_Perdita. It is read-only.
        ''' </summary>
        Public ReadOnly Property S_Perdita(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                    Me.Item(Me.dt760_125.S_PerditaColumn), _
                    Me.dt760_125.S_PerditaColumn.ColumnName, _
                    bolNegative _
                    )
            End Get
        End Property

		''' <summary>
		''' Same Long pattern as the other S_ columns.
		''' </summary>
		Public Property S_ReddMin() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_125.S_ReddMinColumn), Me.dt760_125.S_ReddMinColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(Me.dt760_125.S_ReddMinColumn), Value, Me.dt760_125.S_ReddMinColumn.ColumnName)
			End Set
		End Property

        ''' <summary>
        ''' Caller-chosen flag version of S_ReddMin, read-only.
        ''' </summary>
        Public ReadOnly Property S_ReddMin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                    Me.Item(Me.dt760_125.S_ReddMinColumn), _
                    Me.dt760_125.S_ReddMinColumn.ColumnName, _
                    bolNegative _
                    )
            End Get
        End Property

		''' <summary>
		''' Same Long pattern as the other S_ columns.
		''' </summary>
		Public Property S_ReddImp() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_125.S_ReddImpColumn), Me.dt760_125.S_ReddImpColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(Me.dt760_125.S_ReddImpColumn), Value, Me.dt760_125.S_ReddImpColumn.ColumnName)
			End Set
		End Property

        ''' <summary>
        ''' Caller-chosen flag version of S_ReddImp, read-only.
        ''' </summary>
        Public ReadOnly Property S_ReddImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong( _
                    Me.Item(Me.dt760_125.S_ReddImpColumn), _
                    Me.dt760_125.S_ReddImpColumn.ColumnName, _
                    bolNegative _
                    )
            End Get
        End Property

		''' <summary>
		''' S_EccSoci is the only Long column here without a bolNegative overload. Reading it always
		''' passes False to GetFieldlong.
		''' </summary>
		Public Property S_EccSoci() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt760_125.S_EccSociColumn), Me.dt760_125.S_EccSociColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me.Item(Me.dt760_125.S_EccSociColumn), Value, Me.dt760_125.S_EccSociColumn.ColumnName)
			End Set
		End Property

	End Class
#End Region
End Class
