' Typed accessors for the columns of one row of table 760_040, built on the DataRowBase helpers:
' every getter reads the row's cell for a column object taken from dt760_040 and passes it, with
' the column name, to GetFieldlong, GetFieldShort or GetFieldString. Every setter hands the
' current cell, the new value and the column name to SetField. Long columns come in pairs: a
' read-write property that always passes False, and a read-only overload that forwards a
' caller-supplied flag. Four Short setters first check the value against a pipe-separated list of
' allowed values. When the value is not in the list, they show a message box instead of writing.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_040
    Inherits DataSetBase

#Region "Classe DataTable 760_040"
    Partial Public Class _760_040Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Proprieta pubbliche indipendenti"
        ''' <summary>
        ''' The parameterless IS17 passes False to GetFieldlong. The overload below lets the caller
        ''' choose that flag, so any difference between the two reads comes only from how
        ''' GetFieldlong treats it.
        ''' </summary>
        Public Overloads Property IS17() As Long
            Get
                ' Me(column) yields the raw cell value, which may be DBNull. Converting it to Long
                ' is left entirely to GetFieldlong.
                Return MyBase.GetFieldlong(Me(dt760_040.IS17Column), dt760_040.IS17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The new value is not checked here. Any range or null handling on write belongs
                ' to SetField in DataRowBase.
                MyBase.SetField(Me(dt760_040.IS17Column), Value, dt760_040.IS17Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is read-only, so the flag affects reads only. Writes always go through the
        ''' parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property IS17(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS17Column), dt760_040.IS17Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pair pattern as IS17, applied to the IS18DaContab column. That column is distinct
        ''' from IS18 below, so writing one leaves the other unchanged.
        ''' </summary>
        Public Overloads Property IS18DaContab() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS18DaContabColumn), dt760_040.IS18DaContabColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS18DaContabColumn), Value, dt760_040.IS18DaContabColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS18DaContab(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS18DaContabColumn), dt760_040.IS18DaContabColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The IS18 column follows the same read-write plus flag-overload pair used for every Long
        ''' column in this row.
        ''' </summary>
        Public Overloads Property IS18() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS18Column), dt760_040.IS18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS18Column), Value, dt760_040.IS18Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS18(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS18Column), dt760_040.IS18Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IS19calc is a Short column and has no flag overload. GetFieldShort takes only the cell
        ''' and the column name.
        ''' </summary>
        Public Overloads Property IS19calc() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_040.IS19calcColumn), dt760_040.IS19calcColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt760_040.IS19calcColumn), Value, dt760_040.IS19calcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' IS19 is held apart from IS19calc above. Neither property derives its value from the
        ''' other.
        ''' </summary>
        Public Overloads Property IS19() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS19Column), dt760_040.IS19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS19Column), Value, dt760_040.IS19Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This forwards bolNegative unchanged, exactly like the other Long overloads.
        ''' </summary>
        Public Overloads ReadOnly Property IS19(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS19Column), dt760_040.IS19Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Short flag and bridator string counterpart Esonero below are stored in separate columns.
        ''' Writing one does not update the other.
        ''' </summary>
        Public Overloads Property FlagEsonero() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_040.FlagEsoneroColumn), dt760_040.FlagEsoneroColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt760_040.FlagEsoneroColumn), Value, dt760_040.FlagEsoneroColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property Esonero() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_040.EsoneroColumn), dt760_040.EsoneroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_040.EsoneroColumn), Value, dt760_040.EsoneroColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' IS20 and IS20Imposte below are separate Long columns, each with its own pair of
        ''' accessors.
        ''' </summary>
        Public Overloads Property IS20() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS20Column), dt760_040.IS20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS20Column), Value, dt760_040.IS20Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS20(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS20Column), dt760_040.IS20Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The IS20Imposte column uses the same GetFieldlong and SetField calls as IS20, pointed at
        ''' its own column object.
        ''' </summary>
        Public Overloads Property IS20Imposte() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS20ImposteColumn), dt760_040.IS20ImposteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS20ImposteColumn), Value, dt760_040.IS20ImposteColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS20Imposte(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS20ImposteColumn), dt760_040.IS20ImposteColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IS29, IS30 and IS31 repeat the Long pair pattern with no extra logic.
        ''' </summary>
        Public Overloads Property IS29() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS29Column), dt760_040.IS29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS29Column), Value, dt760_040.IS29Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS29(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS29Column), dt760_040.IS29Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The IS30 column uses the plain Long pair, with no validation on write.
        ''' </summary>
        Public Overloads Property IS30() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS30Column), dt760_040.IS30Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS30Column), Value, dt760_040.IS30Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS30(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS30Column), dt760_040.IS30Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The IS31 column uses the plain Long pair, with no validation on write.
        ''' </summary>
        Public Overloads Property IS31() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS31Column), dt760_040.IS31Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.IS31Column), Value, dt760_040.IS31Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property IS31(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.IS31Column), dt760_040.IS31Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The AltReg columns that follow are each an independent Long column. No total is computed
        ''' from the others here.
        ''' </summary>
        Public Overloads Property AltRegImposta() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.AltRegImpostaColumn), dt760_040.AltRegImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.AltRegImpostaColumn), Value, dt760_040.AltRegImpostaColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AltRegImposta(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.AltRegImpostaColumn), dt760_040.AltRegImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AltRegTotImpo is read and written directly. Nothing in this row sums other columns into
        ''' it.
        ''' </summary>
        Public Overloads Property AltRegTotImpo() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.AltRegTotImpoColumn), dt760_040.AltRegTotImpoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.AltRegTotImpoColumn), Value, dt760_040.AltRegTotImpoColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AltRegTotImpo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.AltRegTotImpoColumn), dt760_040.AltRegTotImpoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The AltRegAccoRid column follows the same Long pair pattern as the columns above.
        ''' </summary>
        Public Overloads Property AltRegAccoRid() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.AltRegAccoRidColumn), dt760_040.AltRegAccoRidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_040.AltRegAccoRidColumn), Value, dt760_040.AltRegAccoRidColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AltRegAccoRid(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_040.AltRegAccoRidColumn), dt760_040.AltRegAccoRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String columns go through GetFieldString. They have no flag overload and no check of the
        ''' written text.
        ''' </summary>
        Public Overloads Property OpzIrapBil() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_040.OpzIrapBilColumn), dt760_040.OpzIrapBilColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_040.OpzIrapBilColumn), Value, dt760_040.OpzIrapBilColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' FlagOpzArt5bis is stored as text, while its companion AnnoOpzArt5bis below is a
        ''' validated Short. The two are not kept in step by this class.
        ''' </summary>
        Public Overloads Property FlagOpzArt5bis() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_040.FlagOpzArt5bisColumn), dt760_040.FlagOpzArt5bisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_040.FlagOpzArt5bisColumn), Value, dt760_040.FlagOpzArt5bisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only the setter is guarded. The getter returns whatever the column holds, including
        ''' values loaded from elsewhere that fall outside the list.
        ''' </summary>
        Public Overloads Property AnnoOpzArt5bis() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_040.AnnoOpzArt5bisColumn), dt760_040.AnnoOpzArt5bisColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This is a substring test on the value's text, and a Short's text never contains
                ' a pipe. So only the single digits in the list pass. For example, 2 gives "2",
                ' which is found, and the value is written. 4 gives "4", which is not found. -1
                ' gives "-1", which is not found.
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    ' On a rejected value the setter shows a modal message and returns normally,
                    ' without raising an error. The caller gets no signal, and the column keeps
                    ' its previous value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AnnoOpzArt5bis della tabella 760_040", Value.ToString))
                Else
                    MyBase.SetField(Me(dt760_040.AnnoOpzArt5bisColumn), Value, dt760_040.AnnoOpzArt5bisColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' FlagIS35 accepts only 0 or 1, checked with the same substring test on the value's text.
        ''' </summary>
        Public Overloads Property FlagIS35() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_040.FlagIS35Column), dt760_040.FlagIS35Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' For example, 1 gives "1", which is found in "0|1", so the value is written. 2
                ' gives "2", which is not found, so the message is shown and nothing is stored.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FlagIS35 della tabella 760_040", Value.ToString))
                Else
                    MyBase.SetField(Me(dt760_040.FlagIS35Column), Value, dt760_040.FlagIS35Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Section number for the first IS35 entry, validated on write. Bridator code is held separately
        ''' in IS35Cod1.
        ''' </summary>
        Public Overloads Property IS35Sez1() As Short
            Get
                ' The getter does no range check. Only writes through the setter below are limited
                ' to 0 to 5.
                Return MyBase.GetFieldShort(Me(dt760_040.IS35Sez1Column), dt760_040.IS35Sez1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The allowed values are 0 to 5. For example, 5 gives "5", which is written, while
                ' 6 gives "6", which is rejected and leaves the old section in place.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna IS35Sez1 della tabella 760_040", Value.ToString))
                Else
                    MyBase.SetField(Me(dt760_040.IS35Sez1Column), Value, dt760_040.IS35Sez1Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' IS35Cod1 takes any string. Nothing here ties its content to the section chosen in
        ''' IS35Sez1.
        ''' </summary>
        Public Overloads Property IS35Cod1() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_040.IS35Cod1Column), dt760_040.IS35Cod1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_040.IS35Cod1Column), Value, dt760_040.IS35Cod1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' IS35Sez2 uses the same 0 to 5 list as IS35Sez1, but it is a separate column with its own
        ''' check.
        ''' </summary>
        Public Overloads Property IS35Sez2() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_040.IS35Sez2Column), dt760_040.IS35Sez2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring test as IS35Sez1. A rejected value shows the message naming
                ' IS35Sez2 and is not stored.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna IS35Sez2 della tabella 760_040", Value.ToString))
                Else
                    MyBase.SetField(Me(dt760_040.IS35Sez2Column), Value, dt760_040.IS35Sez2Column.ColumnName)
                End If
            End Set
        End Property
#End Region

    End Class
#End Region

End Class
