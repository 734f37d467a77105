' Exposes one row of the BIL_301 table in dsTraBIL_Dichiarazione as typed properties, one per
' column of dtBIL_301. Each getter reads the row's current cell through the column indexer
' Me(column). It then hands that value and the column name to a typed reader inherited from
' DataRowBase: GetFieldlong, GetFieldString or GetFieldShort. Each setter passes the current cell,
' the new value and the column name to the inherited SetField. No property keeps state of its own,
' so the DataRow is the only storage and every property reads or writes exactly one column.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_301Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " PagineNI "

        ''' <summary>
        ''' The parameterless getter always passes False as the third argument of GetFieldlong, so
        ''' reading PagineNI gives the same result as reading PagineNI(False).
        ''' </summary>
        Public Property PagineNI() As Long
            Get
                ' Me(column) yields the raw cell as Object. The conversion to Long, and any
                ' handling of DBNull, is left entirely to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dtBIL_301.PagineNIColumn), Me.dtBIL_301.PagineNIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The lowercase value resolves to the parameter Value because Visual Basic
                ' identifiers are case-insensitive. The current cell travels with the new value,
                ' so SetField sees both before writing the column named by the third argument.
                Me.SetField(Me(Me.dtBIL_301.PagineNIColumn), value, Me.dtBIL_301.PagineNIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic allows properties to be overloaded by parameter list, so this read-only
        ''' form shares the name PagineNI. It has no setter, so writes must go through the
        ''' parameterless PagineNI.
        ''' </summary>
        Public ReadOnly Property PagineNI(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged, and its effect on the returned Long is
                ' decided inside GetFieldlong rather than here. It is the only place in this row
                ' class where a caller controls that argument.
                Return Me.GetFieldlong(Me(Me.dtBIL_301.PagineNIColumn), Me.dtBIL_301.PagineNIColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " CognPresDir "

        ''' <summary>
        ''' String properties use GetFieldString, which takes only the cell and the column name.
        ''' None of them offers a flag like PagineNI(bolNegative).
        ''' </summary>
        Public Property CognPresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CognPresDirColumn), Me.dtBIL_301.CognPresDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.CognPresDirColumn), value, Me.dtBIL_301.CognPresDirColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " NomePresDir "

        ''' <summary>
        ''' NomePresDir and CognPresDir are separate columns, so writing one never changes the
        ''' other.
        ''' </summary>
        Public Property NomePresDir() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NomePresDirColumn), Me.dtBIL_301.NomePresDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.NomePresDirColumn), value, Me.dtBIL_301.NomePresDirColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " ProfCognome "

        ''' <summary>
        ''' The professional's surname, first name and CF are three independent columns. Changing
        ''' one leaves the other two as they were.
        ''' </summary>
        Public Property ProfCognome() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ProfCognomeColumn), Me.dtBIL_301.ProfCognomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.ProfCognomeColumn), value, Me.dtBIL_301.ProfCognomeColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " ProfNome "

        Public Property ProfNome() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ProfNomeColumn), Me.dtBIL_301.ProfNomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.ProfNomeColumn), value, Me.dtBIL_301.ProfNomeColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " ProfCF "

        ''' <summary>
        ''' ProfCF is passed to SetField as given, with no format or length check at this level.
        ''' </summary>
        Public Property ProfCF() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ProfCFColumn), Me.dtBIL_301.ProfCFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.ProfCFColumn), value, Me.dtBIL_301.ProfCFColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " ProfQualifica "

        ''' <summary>
        ''' ProfQualifica is the only Short property here. With Option Strict Off, a caller can
        ''' assign a wider integer, and Visual Basic narrows it implicitly at the call; a value
        ''' outside -32768 to 32767 raises OverflowException before SetField runs.
        ''' </summary>
        Public Property ProfQualifica() As Short
            Get
                ' GetFieldShort receives the raw cell Object, so turning the stored value into a
                ' Short happens there.
                Return Me.GetFieldShort(Me(Me.dtBIL_301.ProfQualificaColumn), Me.dtBIL_301.ProfQualificaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtBIL_301.ProfQualificaColumn), value, Me.dtBIL_301.ProfQualificaColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " NumeroAlbo "

        ''' <summary>
        ''' NumeroAlbo is typed String, so any leading zeros or non-digit characters reach SetField
        ''' unchanged.
        ''' </summary>
        Public Property NumeroAlbo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NumeroAlboColumn), Me.dtBIL_301.NumeroAlboColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.NumeroAlboColumn), value, Me.dtBIL_301.NumeroAlboColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " SiglaProvincia "

        ''' <summary>
        ''' SiglaProvincia writes only its own column and does not update DesProvincia.
        ''' </summary>
        Public Property SiglaProvincia() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.SiglaProvinciaColumn), Me.dtBIL_301.SiglaProvinciaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.SiglaProvinciaColumn), value, Me.dtBIL_301.SiglaProvinciaColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " DesProvincia "

        ''' <summary>
        ''' Set together with SiglaProvincia when both must describe the same province, since this
        ''' setter touches only bridator own column.
        ''' </summary>
        Public Property DesProvincia() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DesProvinciaColumn), Me.dtBIL_301.DesProvinciaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.DesProvinciaColumn), value, Me.dtBIL_301.DesProvinciaColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " CognPresDel "

        ''' <summary>
        ''' CognPresDel and NomePresDel follow the same one-column pattern as the CognPresDir and
        ''' NomePresDir pair. They are stored in different columns from that pair.
        ''' </summary>
        Public Property CognPresDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CognPresDelColumn), Me.dtBIL_301.CognPresDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.CognPresDelColumn), value, Me.dtBIL_301.CognPresDelColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " NomePresDel "

        Public Property NomePresDel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NomePresDelColumn), Me.dtBIL_301.NomePresDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.NomePresDelColumn), value, Me.dtBIL_301.NomePresDelColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " ConformitaDesNI "

        ''' <summary>
        ''' Each conformity statement has bridator own column. Writing one leaves the others unchanged,
        ''' so setting one statement does not clear the rest.
        ''' </summary>
        Public Property ConformitaDesNI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ConformitaDesNIColumn), Me.dtBIL_301.ConformitaDesNIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.ConformitaDesNIColumn), value, Me.dtBIL_301.ConformitaDesNIColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " DichConfCod "

        ''' <summary>
        ''' DichConfCod is a String column, so this accessor performs no numeric interpretation of
        ''' the code.
        ''' </summary>
        Public Property DichConfCod() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DichConfCodColumn), Me.dtBIL_301.DichConfCodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.DichConfCodColumn), value, Me.dtBIL_301.DichConfCodColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " DichConfNPag "

        ''' <summary>
        ''' DichConfNPag is typed String, unlike PagineNI, which is Long. No numeric conversion or
        ''' sign handling happens on this path.
        ''' </summary>
        Public Property DichConfNPag() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DichConfNPagColumn), Me.dtBIL_301.DichConfNPagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.DichConfNPagColumn), value, Me.dtBIL_301.DichConfNPagColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " ConformitaDesVA "

        ''' <summary>
        ''' ConformitaDesVA, like ConformitaDesNI, ConformitaDesAA, ConformitaDesAI and
        ''' ConformitaDesXX, is a separate column. Any number of them can hold text at the same
        ''' time.
        ''' </summary>
        Public Property ConformitaDesVA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ConformitaDesVAColumn), Me.dtBIL_301.ConformitaDesVAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.ConformitaDesVAColumn), value, Me.dtBIL_301.ConformitaDesVAColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " ConformitaDesAA "

        Public Property ConformitaDesAA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ConformitaDesAAColumn), Me.dtBIL_301.ConformitaDesAAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.ConformitaDesAAColumn), value, Me.dtBIL_301.ConformitaDesAAColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " ConformitaDesAI "

        ''' <summary>
        ''' The getter returns whatever GetFieldString yields for this column, independent of the
        ''' other conformity columns.
        ''' </summary>
        Public Property ConformitaDesAI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ConformitaDesAIColumn), Me.dtBIL_301.ConformitaDesAIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.ConformitaDesAIColumn), value, Me.dtBIL_301.ConformitaDesAIColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " ConformitaDesXX "

        Public Property ConformitaDesXX() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ConformitaDesXXColumn), Me.dtBIL_301.ConformitaDesXXColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.ConformitaDesXXColumn), value, Me.dtBIL_301.ConformitaDesXXColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " DenGruppoSoc "

        ''' <summary>
        ''' DenGruppoSoc uses the same one-column String pattern and has no link to any other
        ''' property in this row.
        ''' </summary>
        Public Property DenGruppoSoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DenGruppoSocColumn), Me.dtBIL_301.DenGruppoSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.DenGruppoSocColumn), value, Me.dtBIL_301.DenGruppoSocColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " Filler15 "

        ''' <summary>
        ''' Filler15 through Filler20 are six String columns with identical accessors. Each one
        ''' reads and writes only the column whose name is passed as the last argument.
        ''' </summary>
        Public Property Filler15() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.Filler15Column), Me.dtBIL_301.Filler15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.Filler15Column), value, Me.dtBIL_301.Filler15Column.ColumnName)
            End Set
        End Property

#End Region

#Region " Filler16 "

        ''' <summary>
        ''' Copying a Filler accessor for a new column requires changing the column reference in all
        ''' four places: the getter's cell, the getter's name, the setter's cell and the setter's
        ''' name. A mismatch would read one column while reporting another column's name.
        ''' </summary>
        Public Property Filler16() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.Filler16Column), Me.dtBIL_301.Filler16Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.Filler16Column), value, Me.dtBIL_301.Filler16Column.ColumnName)
            End Set
        End Property

#End Region

#Region " Filler17 "

        Public Property Filler17() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.Filler17Column), Me.dtBIL_301.Filler17Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.Filler17Column), value, Me.dtBIL_301.Filler17Column.ColumnName)
            End Set
        End Property

#End Region

#Region " Filler18 "

        Public Property Filler18() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.Filler18Column), Me.dtBIL_301.Filler18Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.Filler18Column), value, Me.dtBIL_301.Filler18Column.ColumnName)
            End Set
        End Property

#End Region

#Region " Filler19 "

        ''' <summary>
        ''' The Filler accessors add no validation or transformation beyond what GetFieldString and
        ''' SetField do.
        ''' </summary>
        Public Property Filler19() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.Filler19Column), Me.dtBIL_301.Filler19Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.Filler19Column), value, Me.dtBIL_301.Filler19Column.ColumnName)
            End Set
        End Property

#End Region

#Region " Filler20 "

        ''' <summary>
        ''' Filler20 is the last column exposed by this row class. Any column added to dtBIL_301
        ''' needs its own property here to be reachable through the typed row.
        ''' </summary>
        Public Property Filler20() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.Filler20Column), Me.dtBIL_301.Filler20Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_301.Filler20Column), value, Me.dtBIL_301.Filler20Column.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
