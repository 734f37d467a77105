' Gives typed access to the cells of one row of the dtBIL_008 table in the dsTraBIL_Dichiarazione
' dataset. Each property takes its column object from dtBIL_008 and indexes the row with it
' through Me(column). It then passes the cell and the column name to one of the helpers
' GetFieldlong, GetFieldString or SetField. Numeric columns come as a pair of properties: a
' read/write Long form, and a read-only overload whose Boolean is forwarded as GetFieldlong's
' third argument. Text columns have only a read/write String property. No property reads or writes
' any cell but its own, and the row keeps no state beyond those cells.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.SqlTypes

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase


    Partial Public Class _BIL_008Row
        Inherits DataRowBase

        ''' <summary>
        ''' The getter and setter reach the cell through the same column object,
        ''' AlControllantiColumn. If the column is renamed or replaced on dtBIL_008, both accessors
        ''' and the signed overload below must change together.
        ''' </summary>
        Public Property AlControllanti() As Long
            Get
                ' Me(column) looks up the cell by the DataColumn instance, not by its name. The
                ' name string goes to the helper as a separate argument.
                Return GetFieldlong(Me(dtBIL_008.AlControllantiColumn), dtBIL_008.AlControllantiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The Long reaches SetField as given. The write path has no sign flag, so the
                ' caller decides the stored sign.
                SetField(Me(dtBIL_008.AlControllantiColumn), value, dtBIL_008.AlControllantiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload told apart from the property above only by bridator Boolean argument. True asks
        ''' GetFieldlong for the amount with bridator sign inverted, and False gives the same result as
        ''' the plain getter. For a stored 1500, AlControllanti(True) reads -1500. There is no
        ''' setter, so values are only ever written through the parameterless form, with their own
        ''' sign.
        ''' </summary>
        Public ReadOnly Property AlControllanti(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes straight through. AlControllanti(False) and
                ' AlControllanti therefore make the identical GetFieldlong call.
                Return GetFieldlong(Me(dtBIL_008.AlControllantiColumn), dtBIL_008.AlControllantiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AlControllo repeats the AlControllanti pair on its own column. Reading or writing it
        ''' touches no other cell.
        ''' </summary>
        Public Property AlControllo() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AlControlloColumn), dtBIL_008.AlControlloColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.AlControlloColumn), value, dtBIL_008.AlControlloColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' With bolNegative set to False, this overload returns exactly what the parameterless
        ''' getter returns for the same cell.
        ''' </summary>
        Public ReadOnly Property AlControllo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AlControlloColumn), dtBIL_008.AlControlloColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AlAltri follows the same pair pattern. Its setter leaves AlTot as it is, so the two can
        ''' drift apart unless the caller also assigns AlTot.
        ''' </summary>
        Public Property AlAltri() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AlAltriColumn), dtBIL_008.AlAltriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.AlAltriColumn), value, dtBIL_008.AlAltriColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Boolean is the only difference from the getter above. Passing a variable here lets
        ''' one call site read the column either way.
        ''' </summary>
        Public ReadOnly Property AlAltri(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AlAltriColumn), dtBIL_008.AlAltriColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each setter in this row writes only bridator own column, so AlTot changes only when it is
        ''' assigned directly. Assigning AlControllanti, AlControllo or AlAltri leaves it unchanged.
        ''' </summary>
        Public Property AlTot() As Long
            Get
                ' This reads the stored AlTot cell, not a sum of AlControllanti, AlControllo and
                ' AlAltri.
                Return GetFieldlong(Me(dtBIL_008.AlTotColumn), dtBIL_008.AlTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.AlTotColumn), value, dtBIL_008.AlTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AlTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AlTotColumn), dtBIL_008.AlTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns have no Boolean overload. GetFieldString gets only the cell and the
        ''' column name, so text has no sign option.
        ''' </summary>
        Public Property CommProvPartecip() As String
            Get
                Return GetFieldString(Me(dtBIL_008.CommProvPartecipColumn), dtBIL_008.CommProvPartecipColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The same SetField call shape serves both text and numeric columns; only the type
                ' of value differs.
                SetField(Me(dtBIL_008.CommProvPartecipColumn), value, dtBIL_008.CommProvPartecipColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IntroAltriOneriFin is a plain text cell with one read/write accessor. It has no link to
        ''' the numeric figures around it.
        ''' </summary>
        Public Property IntroAltriOneriFin() As String
            Get
                Return GetFieldString(Me(dtBIL_008.IntroAltriOneriFinColumn), dtBIL_008.IntroAltriOneriFinColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_008.IntroAltriOneriFinColumn), value, dtBIL_008.IntroAltriOneriFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PreObb uses the Long pair pattern. Like every numeric setter here, its setter writes
        ''' only the PreObb cell.
        ''' </summary>
        Public Property PreObb() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.PreObbColumn), dtBIL_008.PreObbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.PreObbColumn), value, dtBIL_008.PreObbColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the read-only signed view of PreObb. Its result depends only on the stored cell
        ''' and the flag passed in.
        ''' </summary>
        Public ReadOnly Property PreObb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.PreObbColumn), dtBIL_008.PreObbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DebBanche stores its own figure. Changing it does not update TotOnFin or any other total
        ''' in this row.
        ''' </summary>
        Public Property DebBanche() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.DebBancheColumn), dtBIL_008.DebBancheColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.DebBancheColumn), value, dtBIL_008.DebBancheColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is forwarded unchanged, so the signed read never alters the DebBanche cell
        ''' itself.
        ''' </summary>
        Public ReadOnly Property DebBanche(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.DebBancheColumn), dtBIL_008.DebBancheColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Altri and AlAltri are separate properties backed by separate columns, AltriColumn and
        ''' AlAltriColumn. Changing one does not affect the other.
        ''' </summary>
        Public Property Altri() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AltriColumn), dtBIL_008.AltriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.AltriColumn), value, dtBIL_008.AltriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Altri(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AltriColumn), dtBIL_008.AltriColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotOnFin is read from and written to its own cell only. Nothing here keeps it equal to
        ''' PreObb, DebBanche and Altri, so callers that change those must assign TotOnFin
        ''' themselves for the figures to agree.
        ''' </summary>
        Public Property TotOnFin() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.TotOnFinColumn), dtBIL_008.TotOnFinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.TotOnFinColumn), value, dtBIL_008.TotOnFinColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other overloads, this one has no Set block. Writes must go through the
        ''' parameterless TotOnFin.
        ''' </summary>
        Public ReadOnly Property TotOnFin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.TotOnFinColumn), dtBIL_008.TotOnFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CommAltriOneriFin is a free text cell. Whatever GetFieldString returns is passed back to
        ''' the caller unchanged.
        ''' </summary>
        Public Property CommAltriOneriFin() As String
            Get
                Return GetFieldString(Me(dtBIL_008.CommAltriOneriFinColumn), dtBIL_008.CommAltriOneriFinColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_008.CommAltriOneriFinColumn), value, dtBIL_008.CommAltriOneriFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CommProvOneriFin follows the same single String accessor pattern as the other Comm
        ''' columns.
        ''' </summary>
        Public Property CommProvOneriFin() As String
            Get
                Return GetFieldString(Me(dtBIL_008.CommProvOneriFinColumn), dtBIL_008.CommProvOneriFinColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_008.CommProvOneriFinColumn), value, dtBIL_008.CommProvOneriFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IncTabCommProv is exposed as String, not Long, so no Boolean overload exists for it.
        ''' </summary>
        Public Property IncTabCommProv() As String
            Get
                Return GetFieldString(Me(dtBIL_008.IncTabCommProvColumn), dtBIL_008.IncTabCommProvColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_008.IncTabCommProvColumn), value, dtBIL_008.IncTabCommProvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IncTabCommOneri mirrors IncTabCommProv on its own column. The two cells are set
        ''' independently.
        ''' </summary>
        Public Property IncTabCommOneri() As String
            Get
                Return GetFieldString(Me(dtBIL_008.IncTabCommOneriColumn), dtBIL_008.IncTabCommOneriColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_008.IncTabCommOneriColumn), value, dtBIL_008.IncTabCommOneriColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ProvTot is also set only by direct assignment. Bridator signed overload reads the stored
        ''' column and applies the flag; it does not derive the figure from other fields.
        ''' </summary>
        Public Property ProvTot() As Long
            Get
                ' The getter always passes False, so ProvTot and ProvTot(False) read alike.
                Return GetFieldlong(Me(dtBIL_008.ProvTotColumn), dtBIL_008.ProvTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.ProvTotColumn), value, dtBIL_008.ProvTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ProvTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.ProvTotColumn), dtBIL_008.ProvTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_C16d is used here as it stands. Its accessors follow the same Long pair pattern as the
        ''' figures above.
        ''' </summary>
        Public Property Q_C16d() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.Q_C16dColumn), dtBIL_008.Q_C16dColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.Q_C16dColumn), value, dtBIL_008.Q_C16dColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag behaves as in every other numeric overload: it is handed to GetFieldlong and
        ''' nothing else.
        ''' </summary>
        Public ReadOnly Property Q_C16d(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.Q_C16dColumn), dtBIL_008.Q_C16dColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' OneriTot is written only through bridator own setter. Nothing in this row copies another
        ''' figure into it.
        ''' </summary>
        Public Property OneriTot() As Long
            Get
                ' This returns the stored OneriTot cell as it is, with False as the flag.
                Return GetFieldlong(Me(dtBIL_008.OneriTotColumn), dtBIL_008.OneriTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.OneriTotColumn), value, dtBIL_008.OneriTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OneriTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.OneriTotColumn), dtBIL_008.OneriTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_C17 follows the same pair of accessors as Q_C16d. Bridator overload is read-only like the
        ''' others.
        ''' </summary>
        Public Property Q_C17() As Long
            Get
                ' Q_C17 gets and sets only the Q_C17 cell, independently of Q_C16d.
                Return GetFieldlong(Me(dtBIL_008.Q_C17Column), dtBIL_008.Q_C17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.Q_C17Column), value, dtBIL_008.Q_C17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_C17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.Q_C17Column), dtBIL_008.Q_C17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CommRettificheFin is a plain text accessor; its setter writes only this column.
        ''' </summary>
        Public Property CommRettificheFin() As String
            Get
                Return GetFieldString(Me(dtBIL_008.CommRettificheFinColumn), dtBIL_008.CommRettificheFinColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_008.CommRettificheFinColumn), value, dtBIL_008.CommRettificheFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IntroRicaviEcc is the last text column in the row. Like the others, its getter and
        ''' setter share one column object.
        ''' </summary>
        Public Property IntroRicaviEcc() As String
            Get
                Return GetFieldString(Me(dtBIL_008.IntroRicaviEccColumn), dtBIL_008.IntroRicaviEccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_008.IntroRicaviEccColumn), value, dtBIL_008.IntroRicaviEccColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
