' Exposes the cells of one row of the ds760_180 data set as typed properties, grouped into Z32,
' Z33 and Z34 fields. Every accessor indexes the row with a column object taken from dt760_180 and
' also passes that column's name. Reads go through GetFieldDec or GetFieldString and writes go
' through SetField, all inherited from DataRowBase, so any conversion happens there. Each decimal
' field has two forms: a read-write property that passes False as the third argument, and a
' read-only overload that lets the caller choose that flag. The properties share no state beyond
' the row's own values and need no particular call order.
Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Imports System.ComponentModel

Partial Public Class ds760_180
    Inherits DataSetBase

    Partial Public Class _760_180Row
        Inherits DataRowBase


#Region "_760_180Row Public Properties"
        ''' <summary>
        ''' Parameterless form of the pair. The getter hard-codes False for GetFieldDec's third
        ''' argument, so Z32_Ritenute and Z32_Ritenute(False) read the same cell with identical
        ''' arguments and must return the same value.
        ''' </summary>
        Public Property Z32_Ritenute() As Decimal

            Get
                ' Me(column) uses the row's default indexer to read the stored cell content, which
                ' GetFieldDec turns into a Decimal. The column name is passed separately, so it
                ' has to name the same column as the indexer argument.
                Return GetFieldDec(Me(dt760_180.Z32_RitenuteColumn), dt760_180.Z32_RitenuteColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                ' The first argument is the cell's current content read through the indexer, not
                ' the column object. SetField therefore gets the old content, the new Value and
                ' the column name.
                SetField(Me(dt760_180.Z32_RitenuteColumn), Value, dt760_180.Z32_RitenuteColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Visual Basic lets a property be overloaded by its parameter list, which is how this
        ''' read-only form shares its name with the read-write one above. Only a call such as
        ''' Z32_Ritenute(True) can give a different result, depending on how GetFieldDec treats that
        ''' flag. Writes always go through the parameterless setter.
        ''' </summary>
        Public ReadOnly Property Z32_Ritenute(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z32_RitenuteColumn), dt760_180.Z32_RitenuteColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Follows the same read-write and flagged read-only pattern as Z32_Ritenute, bound to the
        ''' Restituzioni column.
        ''' </summary>
        Public Property Z32_Restituzioni() As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z32_RestituzioniColumn), dt760_180.Z32_RestituzioniColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z32_RestituzioniColumn), Value, dt760_180.Z32_RestituzioniColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Z32_Restituzioni(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z32_RestituzioniColumn), dt760_180.Z32_RestituzioniColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Same paired pattern for the CreImp column. The cell passed to GetFieldDec and the name
        ''' passed with it both come from Z32_CreImpColumn.
        ''' </summary>
        Public Property Z32_CreImp() As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z32_CreImpColumn), dt760_180.Z32_CreImpColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z32_CreImpColumn), Value, dt760_180.Z32_CreImpColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Z32_CreImp(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z32_CreImpColumn), dt760_180.Z32_CreImpColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' The paired pattern again for the ImpVers column. Any new decimal field needs both forms
        ''' to keep the same calling style as its neighbours.
        ''' </summary>
        Public Property Z32_ImpVers() As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z32_ImpVersColumn), dt760_180.Z32_ImpVersColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z32_ImpVersColumn), Value, dt760_180.Z32_ImpVersColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Z32_ImpVers(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z32_ImpVersColumn), dt760_180.Z32_ImpVersColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Last decimal pair of the Z32 group, for the Interessi column.
        ''' </summary>
        Public Property Z32_Interessi() As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z32_InteressiColumn), dt760_180.Z32_InteressiColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z32_InteressiColumn), Value, dt760_180.Z32_InteressiColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Z32_Interessi(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z32_InteressiColumn), dt760_180.Z32_InteressiColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' String fields use GetFieldString, which takes no sign flag, so they have a single
        ''' read-write property and no overload.
        ''' </summary>
        Public Property Z32_Ravvedimento() As String

            Get
                Return GetFieldString(Me(dt760_180.Z32_RavvedimentoColumn), dt760_180.Z32_RavvedimentoColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z32_RavvedimentoColumn), Value, dt760_180.Z32_RavvedimentoColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Notes are read and written as a plain string through the same inherited helpers.
        ''' </summary>
        Public Property Z32_Note() As String

            Get
                Return GetFieldString(Me(dt760_180.Z32_NoteColumn), dt760_180.Z32_NoteColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z32_NoteColumn), Value, dt760_180.Z32_NoteColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' The tax code is stored and returned as text. No check or lookup happens here, so any
        ''' validation belongs in the inherited helpers or in callers.
        ''' </summary>
        Public Property Z32_CodTrib() As String

            Get
                Return GetFieldString(Me(dt760_180.Z32_CodTribColumn), dt760_180.Z32_CodTribColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z32_CodTribColumn), Value, dt760_180.Z32_CodTribColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' The payment date is typed as String, not Date. Whatever format the column holds passes
        ''' through unchanged, and parsing is left to callers.
        ''' </summary>
        Public Property Z32_DataVers() As String

            Get
                Return GetFieldString(Me(dt760_180.Z32_DataVersColumn), dt760_180.Z32_DataVersColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z32_DataVersColumn), Value, dt760_180.Z32_DataVersColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' The Z33 fields repeat the Z32 set for the second period, each bound to bridator own Z33
        ''' column. Every call passes the column cell and bridator ColumnName separately, so copying an
        ''' accessor means changing both references together to the same column.
        ''' </summary>
        Public Property Z33_Periodo() As String

            Get
                ' The period is a string accessor with no counterpart among the Z32 properties in
                ' this class.
                Return GetFieldString(Me(dt760_180.Z33_PeriodoColumn), dt760_180.Z33_PeriodoColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z33_PeriodoColumn), Value, dt760_180.Z33_PeriodoColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' From here the Z33 decimals repeat the Z32 pattern. A getter passes False and its
        ''' overload forwards bolNegative.
        ''' </summary>
        Public Property Z33_Ritenute() As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z33_RitenuteColumn), dt760_180.Z33_RitenuteColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z33_RitenuteColumn), Value, dt760_180.Z33_RitenuteColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Z33_Ritenute(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z33_RitenuteColumn), dt760_180.Z33_RitenuteColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Restituzioni pair for Z33. Both forms read Z33_RestituzioniColumn and never the Z32
        ''' column of the same name.
        ''' </summary>
        Public Property Z33_Restituzioni() As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z33_RestituzioniColumn), dt760_180.Z33_RestituzioniColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z33_RestituzioniColumn), Value, dt760_180.Z33_RestituzioniColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Z33_Restituzioni(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z33_RestituzioniColumn), dt760_180.Z33_RestituzioniColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' CreImp pair for Z33. Its read-write and read-only forms index the same cell.
        ''' </summary>
        Public Property Z33_CreImp() As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z33_CreImpColumn), dt760_180.Z33_CreImpColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z33_CreImpColumn), Value, dt760_180.Z33_CreImpColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Z33_CreImp(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z33_CreImpColumn), dt760_180.Z33_CreImpColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' ImpVers pair for Z33, with the same False default in the parameterless getter.
        ''' </summary>
        Public Property Z33_ImpVers() As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z33_ImpVersColumn), dt760_180.Z33_ImpVersColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z33_ImpVersColumn), Value, dt760_180.Z33_ImpVersColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Z33_ImpVers(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z33_ImpVersColumn), dt760_180.Z33_ImpVersColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Interessi pair for Z33, the last decimal field of the group.
        ''' </summary>
        Public Property Z33_Interessi() As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z33_InteressiColumn), dt760_180.Z33_InteressiColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z33_InteressiColumn), Value, dt760_180.Z33_InteressiColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Z33_Interessi(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z33_InteressiColumn), dt760_180.Z33_InteressiColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' String accessor for Ravvedimento, read through GetFieldString without a flag.
        ''' </summary>
        Public Property Z33_Ravvedimento() As String

            Get
                Return GetFieldString(Me(dt760_180.Z33_RavvedimentoColumn), dt760_180.Z33_RavvedimentoColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z33_RavvedimentoColumn), Value, dt760_180.Z33_RavvedimentoColumn.ColumnName)
            End Set

        End Property

        Public Property Z33_Note() As String

            Get
                Return GetFieldString(Me(dt760_180.Z33_NoteColumn), dt760_180.Z33_NoteColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z33_NoteColumn), Value, dt760_180.Z33_NoteColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' The Z33 tax code mirrors Z32_CodTrib but writes to its own column.
        ''' </summary>
        Public Property Z33_CodTrib() As String

            Get
                Return GetFieldString(Me(dt760_180.Z33_CodTribColumn), dt760_180.Z33_CodTribColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z33_CodTribColumn), Value, dt760_180.Z33_CodTribColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Like Z32_DataVers, this date is handled as text.
        ''' </summary>
        Public Property Z33_DataVers() As String

            Get
                Return GetFieldString(Me(dt760_180.Z33_DataVersColumn), dt760_180.Z33_DataVersColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z33_DataVersColumn), Value, dt760_180.Z33_DataVersColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Z34 has only three fields: the period, the capital gain and the substitute tax. It has
        ''' no notes, tax code, date or remedy fields of bridator own.
        ''' </summary>
        Public Property Z34_Periodo() As String

            Get
                ' The Z34 period is a string like Z33_Periodo, bound to its own column.
                Return GetFieldString(Me(dt760_180.Z34_PeriodoColumn), dt760_180.Z34_PeriodoColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_180.Z34_PeriodoColumn), Value, dt760_180.Z34_PeriodoColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Decimal pair for Plusval. The parameterless getter passes False, so Z34_Plusval equals
        ''' Z34_Plusval(False).
        ''' </summary>
        Public Property Z34_Plusval() As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z34_PlusvalColumn), dt760_180.Z34_PlusvalColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z34_PlusvalColumn), Value, dt760_180.Z34_PlusvalColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Read-only overload that forwards the caller's bolNegative to GetFieldDec for the Plusval
        ''' cell.
        ''' </summary>
        Public ReadOnly Property Z34_Plusval(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z34_PlusvalColumn), dt760_180.Z34_PlusvalColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Decimal pair for ImpSost, built in the same way as Plusval.
        ''' </summary>
        Public Property Z34_ImpSost() As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z34_ImpSostColumn), dt760_180.Z34_ImpSostColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                SetField(Me(dt760_180.Z34_ImpSostColumn), Value, dt760_180.Z34_ImpSostColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Last accessor of the row. It reads ImpSost with the caller's flag, and writes go through
        ''' the parameterless property above.
        ''' </summary>
        Public ReadOnly Property Z34_ImpSost(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt760_180.Z34_ImpSostColumn), dt760_180.Z34_ImpSostColumn.ColumnName, bolNegative)
            End Get

        End Property

#End Region

    End Class

End Class
