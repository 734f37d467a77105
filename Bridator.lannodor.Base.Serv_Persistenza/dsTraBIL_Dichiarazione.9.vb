' Gives typed access to the cells of one row kind in the dataset, each property reading or writing
' a single column through helpers inherited from DataRowBase. A getter fetches the row's current
' cell with the DataRow indexer and a column object from dtBIL_001, then hands that value and the
' column's name to GetFieldString, GetFieldShort or GetFieldlong. A setter hands the current cell
' value, the new value and the column name to SetField. No property keeps state of its own, so
' every read and write goes straight to the row, and the properties can be used in any order.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' The page count has a getter only, so it cannot be set through this row. bolNegative is
        ''' forwarded unchanged to GetFieldlong together with the column name, and this property
        ''' adds no sign handling of bridator own.
        ''' </summary>
        Public ReadOnly Property PagineNI(ByVal bolNegative As Boolean) As Long
            Get
                ' Being a parameterized ReadOnly property, it is read as row.PagineNI(True) or
                ' row.PagineNI(False). The cell is found by column object rather than by position,
                ' so a change in the table's column order does not shift which cell is read.
                Return GetFieldlong(Me(dtBIL_001.PagineNIColumn), dtBIL_001.PagineNIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The name handed to the helpers comes from the column object itself rather than from a
        ''' string literal, so renaming the column in the table definition keeps that name in step
        ''' with the cell actually read or written.
        ''' </summary>
        Public Property CognPresDir As String
            Get
                ' Me(column) returns the row's current version of the cell; on a deleted row the
                ' DataRow indexer throws before GetFieldString is reached.
                Return GetFieldString(Me(dtBIL_001.CognPresDirColumn), dtBIL_001.CognPresDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Like every setter here, it reads Me(column) first so it can pass the existing
                ' cell value to SetField, so a write on a deleted row fails at that read, before
                ' SetField sees the new value.
                SetField(Me(dtBIL_001.CognPresDirColumn), Value, dtBIL_001.CognPresDirColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses its own column with the same pattern as CognPresDir; setting either property leaves
        ''' the other's cell untouched.
        ''' </summary>
        Public Property NomePresDir As String
            Get
                Return GetFieldString(Me(dtBIL_001.NomePresDirColumn), dtBIL_001.NomePresDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.NomePresDirColumn), Value, dtBIL_001.NomePresDirColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ProfCognome, ProfNome and ProfCF are separate string columns, and nothing here checks
        ''' them against one another, so a caller updating one of them sets the others itself.
        ''' </summary>
        Public Property ProfCognome As String
            Get
                Return GetFieldString(Me(dtBIL_001.ProfCognomeColumn), dtBIL_001.ProfCognomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.ProfCognomeColumn), Value, dtBIL_001.ProfCognomeColumn.ColumnName)
            End Set
        End Property

        Public Property ProfNome As String
            Get
                Return GetFieldString(Me(dtBIL_001.ProfNomeColumn), dtBIL_001.ProfNomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.ProfNomeColumn), Value, dtBIL_001.ProfNomeColumn.ColumnName)
            End Set
        End Property

        Public Property ProfCF As String
            Get
                Return GetFieldString(Me(dtBIL_001.ProfCFColumn), dtBIL_001.ProfCFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.ProfCFColumn), Value, dtBIL_001.ProfCFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike its neighbours, this column is typed Short: the getter goes through GetFieldShort
        ''' and the setter passes a Short to SetField. Changing the type means changing the property
        ''' type, the Get helper and the Set parameter together.
        ''' </summary>
        Public Property ProfQualifica As Short
            Get
                Return GetFieldShort(Me(dtBIL_001.ProfQualificaColumn), dtBIL_001.ProfQualificaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtBIL_001.ProfQualificaColumn), Value, dtBIL_001.ProfQualificaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Kept as String, so any leading zeros or non-digit characters in the value reach the cell
        ''' as given, with no numeric conversion in this property.
        ''' </summary>
        Public Property NumeroAlbo As String
            Get
                Return GetFieldString(Me(dtBIL_001.NumeroAlboColumn), dtBIL_001.NumeroAlboColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.NumeroAlboColumn), Value, dtBIL_001.NumeroAlboColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' SiglaProvincia and DesProvincia are independent columns, and neither setter writes the
        ''' other, so a caller that changes one must set the other itself if both are to agree.
        ''' </summary>
        Public Property SiglaProvincia As String
            Get
                Return GetFieldString(Me(dtBIL_001.SiglaProvinciaColumn), dtBIL_001.SiglaProvinciaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.SiglaProvinciaColumn), Value, dtBIL_001.SiglaProvinciaColumn.ColumnName)
            End Set
        End Property

        Public Property DesProvincia As String
            Get
                Return GetFieldString(Me(dtBIL_001.DesProvinciaColumn), dtBIL_001.DesProvinciaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.DesProvinciaColumn), Value, dtBIL_001.DesProvinciaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as CognPresDir and NomePresDir but on its own pair of columns; writing this
        ''' pair does not touch those cells.
        ''' </summary>
        Public Property CognPresDel As String
            Get
                Return GetFieldString(Me(dtBIL_001.CognPresDelColumn), dtBIL_001.CognPresDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.CognPresDelColumn), Value, dtBIL_001.CognPresDelColumn.ColumnName)
            End Set
        End Property

        Public Property NomePresDel As String
            Get
                Return GetFieldString(Me(dtBIL_001.NomePresDelColumn), dtBIL_001.NomePresDelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.NomePresDelColumn), Value, dtBIL_001.NomePresDelColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ConformitaDesNI, ConformitaDesVA, ConformitaDesAA, ConformitaDesAI and ConformitaDesXX
        ''' differ only by suffix, and each maps to its own column, so no setter in the group writes
        ''' a sibling cell.
        ''' </summary>
        Public Property ConformitaDesNI As String
            Get
                Return GetFieldString(Me(dtBIL_001.ConformitaDesNIColumn), dtBIL_001.ConformitaDesNIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.ConformitaDesNIColumn), Value, dtBIL_001.ConformitaDesNIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A plain string column; the getter returns whatever GetFieldString yields for the cell,
        ''' and this property adds no check of its content.
        ''' </summary>
        Public Property DichConfCod As String
            Get
                Return GetFieldString(Me(dtBIL_001.DichConfCodColumn), dtBIL_001.DichConfCodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.DichConfCodColumn), Value, dtBIL_001.DichConfCodColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as String rather than numeric like PagineNI, so it goes through GetFieldString
        ''' and its text is not turned into a number here.
        ''' </summary>
        Public Property DichConfNPag As String
            Get
                Return GetFieldString(Me(dtBIL_001.DichConfNPagColumn), dtBIL_001.DichConfNPagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.DichConfNPagColumn), Value, dtBIL_001.DichConfNPagColumn.ColumnName)
            End Set
        End Property

        Public Property ConformitaDesVA As String
            Get
                Return GetFieldString(Me(dtBIL_001.ConformitaDesVAColumn), dtBIL_001.ConformitaDesVAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.ConformitaDesVAColumn), Value, dtBIL_001.ConformitaDesVAColumn.ColumnName)
            End Set
        End Property

        Public Property ConformitaDesAA As String
            Get
                Return GetFieldString(Me(dtBIL_001.ConformitaDesAAColumn), dtBIL_001.ConformitaDesAAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.ConformitaDesAAColumn), Value, dtBIL_001.ConformitaDesAAColumn.ColumnName)
            End Set
        End Property

        Public Property ConformitaDesAI As String
            Get
                Return GetFieldString(Me(dtBIL_001.ConformitaDesAIColumn), dtBIL_001.ConformitaDesAIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.ConformitaDesAIColumn), Value, dtBIL_001.ConformitaDesAIColumn.ColumnName)
            End Set
        End Property

        Public Property ConformitaDesXX As String
            Get
                Return GetFieldString(Me(dtBIL_001.ConformitaDesXXColumn), dtBIL_001.ConformitaDesXXColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.ConformitaDesXXColumn), Value, dtBIL_001.ConformitaDesXXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Another independent string column; nothing here ties it to the other fields of the row.
        ''' </summary>
        Public Property DenGruppoSoc As String
            Get
                Return GetFieldString(Me(dtBIL_001.DenGruppoSocColumn), dtBIL_001.DenGruppoSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.DenGruppoSocColumn), Value, dtBIL_001.DenGruppoSocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler15 through Filler20 are string columns handled exactly like the named ones, read
        ''' and written through the same helpers with their own column objects.
        ''' </summary>
        Public Property Filler15 As String
            Get
                Return GetFieldString(Me(dtBIL_001.Filler15Column), dtBIL_001.Filler15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.Filler15Column), Value, dtBIL_001.Filler15Column.ColumnName)
            End Set
        End Property

        Public Property Filler16 As String
            Get
                Return GetFieldString(Me(dtBIL_001.Filler16Column), dtBIL_001.Filler16Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.Filler16Column), Value, dtBIL_001.Filler16Column.ColumnName)
            End Set
        End Property

        Public Property Filler17 As String
            Get
                Return GetFieldString(Me(dtBIL_001.Filler17Column), dtBIL_001.Filler17Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.Filler17Column), Value, dtBIL_001.Filler17Column.ColumnName)
            End Set
        End Property

        Public Property Filler18 As String
            Get
                Return GetFieldString(Me(dtBIL_001.Filler18Column), dtBIL_001.Filler18Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.Filler18Column), Value, dtBIL_001.Filler18Column.ColumnName)
            End Set
        End Property

        Public Property Filler19 As String
            Get
                Return GetFieldString(Me(dtBIL_001.Filler19Column), dtBIL_001.Filler19Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.Filler19Column), Value, dtBIL_001.Filler19Column.ColumnName)
            End Set
        End Property

        Public Property Filler20 As String
            Get
                Return GetFieldString(Me(dtBIL_001.Filler20Column), dtBIL_001.Filler20Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_001.Filler20Column), Value, dtBIL_001.Filler20Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only Filler column typed Short, so it is read through GetFieldShort, not
        ''' GetFieldString, and its setter takes a Short.
        ''' </summary>
        Public Property Filler21 As Short
            Get
                Return GetFieldShort(Me(dtBIL_001.Filler21Column), dtBIL_001.Filler21Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' As with ProfQualifica, the Short value goes to SetField together with the
                ' current cell value and the column name taken from Filler21Column.
                SetField(Me(dtBIL_001.Filler21Column), Value, dtBIL_001.Filler21Column.ColumnName)
            End Set
        End Property

    End Class
End Class
