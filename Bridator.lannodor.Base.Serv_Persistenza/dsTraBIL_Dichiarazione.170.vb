' Typed properties over the cells of a _BIL_088Row, one per column, with no logic beyond choosing
' a conversion helper. Each getter indexes the row with a column object taken from dtBIL_088, then
' passes that raw cell and the column name to GetFieldString, GetFieldShort or GetFieldInt,
' whichever matches the property type. Each setter hands the cell, the new value and the column
' name to SetField from the base class. The row's cells are the only state, so properties can be
' read and written in any order. Option Strict Off lets implicit narrowing conversions in this
' file compile without casts.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
	Inherits DataSetBase
	
	Partial Public Class _BIL_088Row
		Inherits DataRowBase
		
		''' <summary>
		''' RichC_B27, CompC_B27 and ErroC_B27 are two String columns and one Short. Rich_B27,
		''' Comp_B27 and Erro_B27 repeat that shape on different columns, so each of the six reads
		''' and writes a cell of its own.
		''' </summary>
		Public Property RichC_B27() As String
			Get
				' The raw cell goes to the helper as is, so it may be DBNull; this getter does no
				' null check of bridator own. The column name goes along with it so the helper can name
				' the field it is converting.
				Return GetFieldString(Me(Me.dtBIL_088.RichC_B27Column), Me.dtBIL_088.RichC_B27Column.ColumnName)
			End Get
			Set
				' Each setter writes only bridator own column. No property here updates a related
				' field, so callers must keep paired values in step themselves.
				SetField(Me(Me.dtBIL_088.RichC_B27Column), value, Me.dtBIL_088.RichC_B27Column.ColumnName)
			End Set
		End Property
		
		Public Property CompC_B27() As String
			Get
				' The column object is fetched from dtBIL_088 twice per access, once to index the
				' row and once for its name, so both always refer to the same column.
				Return GetFieldString(Me(Me.dtBIL_088.CompC_B27Column), Me.dtBIL_088.CompC_B27Column.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.CompC_B27Column), value, Me.dtBIL_088.CompC_B27Column.ColumnName)
			End Set
		End Property
		
		Public Property ErroC_B27() As Short
			Get
				' A Short property goes through GetFieldShort, and this getter adds no range check
				' of its own. Whatever the cell holds is converted by the helper.
				Return GetFieldShort(Me(Me.dtBIL_088.ErroC_B27Column), Me.dtBIL_088.ErroC_B27Column.ColumnName)
			End Get
			Set
				' The value reaching SetField is already a Short. With Option Strict Off, a caller
				' assigning a wider number gets an implicit narrowing at the call site, which
				' throws an overflow at run time for anything above 32767 or below -32768.
				SetField(Me(Me.dtBIL_088.ErroC_B27Column), value, Me.dtBIL_088.ErroC_B27Column.ColumnName)
			End Set
		End Property
		
		Public Property Rich_B27() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.Rich_B27Column), Me.dtBIL_088.Rich_B27Column.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.Rich_B27Column), value, Me.dtBIL_088.Rich_B27Column.ColumnName)
			End Set
		End Property
		
		Public Property Comp_B27() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.Comp_B27Column), Me.dtBIL_088.Comp_B27Column.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.Comp_B27Column), value, Me.dtBIL_088.Comp_B27Column.ColumnName)
			End Set
		End Property
		
		Public Property Erro_B27() As Short
			Get
				Return GetFieldShort(Me(Me.dtBIL_088.Erro_B27Column), Me.dtBIL_088.Erro_B27Column.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.Erro_B27Column), value, Me.dtBIL_088.Erro_B27Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' RendFinWGenCon is a plain String column. Nothing in this code links it to RendComp283Con
		''' further down.
		''' </summary>
		Public Property RendFinWGenCon() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.RendFinWGenConColumn), Me.dtBIL_088.RendFinWGenConColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.RendFinWGenConColumn), value, Me.dtBIL_088.RendFinWGenConColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' BilConsMan is a Short, unlike the String columns around it, so it is read through
		''' GetFieldShort.
		''' </summary>
		Public Property BilConsMan() As Short
			Get
				Return GetFieldShort(Me(Me.dtBIL_088.BilConsManColumn), Me.dtBIL_088.BilConsManColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.BilConsManColumn), value, Me.dtBIL_088.BilConsManColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Var_DataBilMan, Var_OraBilMan and Var_SiglaOpBilMan are all String columns. The getters
		''' return the stored text without parsing, so any format rule is up to the code that writes
		''' them.
		''' </summary>
		Public Property Var_DataBilMan() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.Var_DataBilManColumn), Me.dtBIL_088.Var_DataBilManColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.Var_DataBilManColumn), value, Me.dtBIL_088.Var_DataBilManColumn.ColumnName)
			End Set
		End Property
		
		Public Property Var_OraBilMan() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.Var_OraBilManColumn), Me.dtBIL_088.Var_OraBilManColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.Var_OraBilManColumn), value, Me.dtBIL_088.Var_OraBilManColumn.ColumnName)
			End Set
		End Property
		
		Public Property Var_SiglaOpBilMan() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.Var_SiglaOpBilManColumn), Me.dtBIL_088.Var_SiglaOpBilManColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.Var_SiglaOpBilManColumn), value, Me.dtBIL_088.Var_SiglaOpBilManColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Erro_C03 and Erro_C14 are Short columns read the same way as Erro_B27. No property here
		''' ties them to the B27 fields.
		''' </summary>
		Public Property Erro_C03() As Short
			Get
				Return GetFieldShort(Me(Me.dtBIL_088.Erro_C03Column), Me.dtBIL_088.Erro_C03Column.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.Erro_C03Column), value, Me.dtBIL_088.Erro_C03Column.ColumnName)
			End Set
		End Property
		
		Public Property Erro_C14() As Short
			Get
				Return GetFieldShort(Me(Me.dtBIL_088.Erro_C14Column), Me.dtBIL_088.Erro_C14Column.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.Erro_C14Column), value, Me.dtBIL_088.Erro_C14Column.ColumnName)
			End Set
		End Property
		
		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.Sys_NumArcColumn), Me.dtBIL_088.Sys_NumArcColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.Sys_NumArcColumn), value, Me.dtBIL_088.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Sys_Identity and Sys_NumDic are the two Integer properties, read with GetFieldInt. The
		''' setter writes through SetField like every other column, so this property puts no guard
		''' on changing the value.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return GetFieldInt(Me(Me.dtBIL_088.Sys_IdentityColumn), Me.dtBIL_088.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.Sys_IdentityColumn), value, Me.dtBIL_088.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' This is an Integer column of bridator own, read and written independently of Sys_NumArc,
		''' which is held as a String.
		''' </summary>
		Public Property Sys_NumDic() As Integer
			Get
				Return GetFieldInt(Me(Me.dtBIL_088.Sys_NumDicColumn), Me.dtBIL_088.Sys_NumDicColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.Sys_NumDicColumn), value, Me.dtBIL_088.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' TrasSitCont, RendComp283, RendComp283Con and ConfIniAzCons are String columns with the
		''' same get and set path as RichC_B27.
		''' </summary>
		Public Property TrasSitCont() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.TrasSitContColumn), Me.dtBIL_088.TrasSitContColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.TrasSitContColumn), value, Me.dtBIL_088.TrasSitContColumn.ColumnName)
			End Set
		End Property
		
		Public Property RendComp283() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.RendComp283Column), Me.dtBIL_088.RendComp283Column.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.RendComp283Column), value, Me.dtBIL_088.RendComp283Column.ColumnName)
			End Set
		End Property
		
		Public Property RendComp283Con() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.RendComp283ConColumn), Me.dtBIL_088.RendComp283ConColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.RendComp283ConColumn), value, Me.dtBIL_088.RendComp283ConColumn.ColumnName)
			End Set
		End Property
		
		Public Property ConfIniAzCons() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.ConfIniAzConsColumn), Me.dtBIL_088.ConfIniAzConsColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.ConfIniAzConsColumn), value, Me.dtBIL_088.ConfIniAzConsColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' DocIstanzaXBRL and the Doc properties after it are String columns. The properties check
		''' no length before passing the value to SetField.
		''' </summary>
		Public Property DocIstanzaXBRL() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.DocIstanzaXBRLColumn), Me.dtBIL_088.DocIstanzaXBRLColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.DocIstanzaXBRLColumn), value, Me.dtBIL_088.DocIstanzaXBRLColumn.ColumnName)
			End Set
		End Property
		
		Public Property DocConsorzi() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.DocConsorziColumn), Me.dtBIL_088.DocConsorziColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.DocConsorziColumn), value, Me.dtBIL_088.DocConsorziColumn.ColumnName)
			End Set
		End Property
		
		Public Property DocRelaGest() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.DocRelaGestColumn), Me.dtBIL_088.DocRelaGestColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.DocRelaGestColumn), value, Me.dtBIL_088.DocRelaGestColumn.ColumnName)
			End Set
		End Property
		
		Public Property DocRelaColl() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.DocRelaCollColumn), Me.dtBIL_088.DocRelaCollColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.DocRelaCollColumn), value, Me.dtBIL_088.DocRelaCollColumn.ColumnName)
			End Set
		End Property
		
		Public Property DocRevisore() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.DocRevisoreColumn), Me.dtBIL_088.DocRevisoreColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.DocRevisoreColumn), value, Me.dtBIL_088.DocRevisoreColumn.ColumnName)
			End Set
		End Property
		
		Public Property DocVerbale() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.DocVerbaleColumn), Me.dtBIL_088.DocVerbaleColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.DocVerbaleColumn), value, Me.dtBIL_088.DocVerbaleColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Every accessor looks up its column object on dtBIL_088 by a matching name. Adding or
		''' renaming a property here therefore also needs the corresponding column member on that
		''' table, or the file stops compiling.
		''' </summary>
		Public Property DocVerbAppr() As String
			Get
				Return GetFieldString(Me(Me.dtBIL_088.DocVerbApprColumn), Me.dtBIL_088.DocVerbApprColumn.ColumnName)
			End Get
			Set
				SetField(Me(Me.dtBIL_088.DocVerbApprColumn), value, Me.dtBIL_088.DocVerbApprColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class
