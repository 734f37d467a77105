' Gives typed, named access to the cells of one row of the table reached through dtIMP_088, as
' part of a partial row class nested in a partial dataset class. Each getter looks up its cell
' through the row indexer with that table's column object. It then passes the cell value and the
' column name to GetFieldString, or to GetFieldShort for the two Int16 counters. Each setter
' passes the cell, the new value and the column name to SetField. The properties share no state
' beyond the row's own cells, touch no column but their own, and need no particular order of
' calls.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes

Partial Public Class dsTraIMP_Anagrafica
   Inherits DataSetBase


Partial Public Class _IMP_088Row
   Inherits DataRowBase

#Region "Custom Property"
#Region "Campi"

#Region "Custom Field Definitions"
   ''' <summary>
   ''' LasTR_Ord sets the pattern that every property below repeats: one column object from
   ''' dtIMP_088, used both to index the row and to supply its ColumnName, with only the helper and
   ''' the declared type changing.
   ''' </summary>
   Public Property LasTR_Ord() As String
       Get
           ' Reading a DataRow by bridator DataColumn object throws on a deleted row. The cell is
           ' located by the column object, not by name; the column name is only passed alongside
           ' it to the helper.
           Return GetFieldString(Me(Me.dtIMP_088.LasTR_OrdColumn), Me.dtIMP_088.LasTR_OrdColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           ' The first argument is the cell's current content, read through the same indexer as
           ' the getter. A write to a deleted row therefore fails at that read, before SetField is
           ' reached.
           Me.SetField(Me(Me.dtIMP_088.LasTR_OrdColumn), Value, Me.dtIMP_088.LasTR_OrdColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' The R_ and C_ properties for Terreni and Fabbricati map to four distinct columns, so
   ''' assigning R_Terreni leaves C_Terreni untouched, and the reverse also holds.
   ''' </summary>
   Public Property R_Terreni() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.R_TerreniColumn), Me.dtIMP_088.R_TerreniColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.R_TerreniColumn), Value, Me.dtIMP_088.R_TerreniColumn.ColumnName)
       End Set
   End Property
   Public Property R_Fabbricati() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.R_FabbricatiColumn), Me.dtIMP_088.R_FabbricatiColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.R_FabbricatiColumn), Value, Me.dtIMP_088.R_FabbricatiColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' C_Terreni and C_Fabbricati are independent string accessors; a caller that needs them to
   ''' agree with the R_ values has to assign both sides itself.
   ''' </summary>
   Public Property C_Terreni() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.C_TerreniColumn), Me.dtIMP_088.C_TerreniColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.C_TerreniColumn), Value, Me.dtIMP_088.C_TerreniColumn.ColumnName)
       End Set
   End Property
   Public Property C_Fabbricati() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.C_FabbricatiColumn), Me.dtIMP_088.C_FabbricatiColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.C_FabbricatiColumn), Value, Me.dtIMP_088.C_FabbricatiColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' C_OldTerreni has its own column, and nothing here copies C_Terreni into it when C_Terreni
   ''' changes. Any earlier value stored here is whatever a caller last assigned.
   ''' </summary>
   Public Property C_OldTerreni() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.C_OldTerreniColumn), Me.dtIMP_088.C_OldTerreniColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.C_OldTerreniColumn), Value, Me.dtIMP_088.C_OldTerreniColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' C_OldFabbricati works like C_OldTerreni, pairing with C_Fabbricati only by name.
   ''' </summary>
   Public Property C_OldFabbricati() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.C_OldFabbricatiColumn), Me.dtIMP_088.C_OldFabbricatiColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.C_OldFabbricatiColumn), Value, Me.dtIMP_088.C_OldFabbricatiColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' The three ChkLst_GetImmo properties are separate string columns. No code here makes them
   ''' exclusive, so setting ChkLst_GetImmoYes leaves ChkLst_GetImmoNo and ChkLst_GetImmoUnNec as
   ''' they were.
   ''' </summary>
   Public Property ChkLst_GetImmoYes() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.ChkLst_GetImmoYesColumn), Me.dtIMP_088.ChkLst_GetImmoYesColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.ChkLst_GetImmoYesColumn), Value, Me.dtIMP_088.ChkLst_GetImmoYesColumn.ColumnName)
       End Set
   End Property
   Public Property ChkLst_GetImmoNo() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.ChkLst_GetImmoNoColumn), Me.dtIMP_088.ChkLst_GetImmoNoColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.ChkLst_GetImmoNoColumn), Value, Me.dtIMP_088.ChkLst_GetImmoNoColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' ChkLst_GetImmoUnNec follows the same get and set pattern as the other two and has no link to
   ''' them.
   ''' </summary>
   Public Property ChkLst_GetImmoUnNec() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.ChkLst_GetImmoUnNecColumn), Me.dtIMP_088.ChkLst_GetImmoUnNecColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.ChkLst_GetImmoUnNecColumn), Value, Me.dtIMP_088.ChkLst_GetImmoUnNecColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' NumTer is declared Int16 and read through GetFieldShort instead of GetFieldString. Changing
   ''' this column to another numeric type means changing the declared type, the getter helper and
   ''' the setter parameter together.
   ''' </summary>
   Public Property NumTer() As Int16
       Get
           Return GetFieldShort(Me(Me.dtIMP_088.NumTerColumn), Me.dtIMP_088.NumTerColumn.ColumnName)
       End Get
       Set(ByVal Value As Int16)
           ' Value is already an Int16 here, so anything outside -32768 to 32767 fails in the
           ' caller's conversion before this setter runs. For example, CShort(40000) raises an
           ' OverflowException.
           Me.SetField(Me(Me.dtIMP_088.NumTerColumn), Value, Me.dtIMP_088.NumTerColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' NumFab mirrors NumTer, with the same Int16 range and the same GetFieldShort read, on its own
   ''' column.
   ''' </summary>
   Public Property NumFab() As Int16
       Get
           Return GetFieldShort(Me(Me.dtIMP_088.NumFabColumn), Me.dtIMP_088.NumFabColumn.ColumnName)
       End Get
       Set(ByVal Value As Int16)
           Me.SetField(Me(Me.dtIMP_088.NumFabColumn), Value, Me.dtIMP_088.NumFabColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' LasA and LasB are plain string accessors with no tie to LasTR_Ord or to each other.
   ''' </summary>
   Public Property LasA() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.LasAColumn), Me.dtIMP_088.LasAColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.LasAColumn), Value, Me.dtIMP_088.LasAColumn.ColumnName)
       End Set
   End Property
   Public Property LasB() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.LasBColumn), Me.dtIMP_088.LasBColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.LasBColumn), Value, Me.dtIMP_088.LasBColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' The quality code properties come in R_ and C_ groups keyed by the same suffix. Each one
   ''' reads and writes only bridator own column, and nothing here keeps an R_ value and bridator C_
   ''' counterpart in step.
   ''' </summary>
   Public Property R_QuaTR() As String
       Get
           ' The indexer is keyed by R_QuaTRColumn, so the name passed alongside it must be that
           ' same column's name. Mixing two columns here would read one cell while reporting
           ' another.
           Return GetFieldString(Me(Me.dtIMP_088.R_QuaTRColumn), Me.dtIMP_088.R_QuaTRColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.R_QuaTRColumn), Value, Me.dtIMP_088.R_QuaTRColumn.ColumnName)
       End Set
   End Property
   Public Property R_QuaRK() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.R_QuaRKColumn), Me.dtIMP_088.R_QuaRKColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.R_QuaRKColumn), Value, Me.dtIMP_088.R_QuaRKColumn.ColumnName)
       End Set
   End Property
   Public Property R_QuaRU() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.R_QuaRUColumn), Me.dtIMP_088.R_QuaRUColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.R_QuaRUColumn), Value, Me.dtIMP_088.R_QuaRUColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' R_QuaCE is one of eight R_ quality properties: TR, RK, RU, CE, RH, RL, RT and RJ.
   ''' </summary>
   Public Property R_QuaCE() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.R_QuaCEColumn), Me.dtIMP_088.R_QuaCEColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.R_QuaCEColumn), Value, Me.dtIMP_088.R_QuaCEColumn.ColumnName)
       End Set
   End Property
   Public Property R_QuaRH() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.R_QuaRHColumn), Me.dtIMP_088.R_QuaRHColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.R_QuaRHColumn), Value, Me.dtIMP_088.R_QuaRHColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' R_QuaRL, R_QuaRT and R_QuaRJ have no C_ property in this class, so a C_ value for those
   ''' suffixes cannot be set through it.
   ''' </summary>
   Public Property R_QuaRL() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.R_QuaRLColumn), Me.dtIMP_088.R_QuaRLColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.R_QuaRLColumn), Value, Me.dtIMP_088.R_QuaRLColumn.ColumnName)
       End Set
   End Property
   Public Property R_QuaRT() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.R_QuaRTColumn), Me.dtIMP_088.R_QuaRTColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.R_QuaRTColumn), Value, Me.dtIMP_088.R_QuaRTColumn.ColumnName)
       End Set
   End Property
   Public Property R_QuaRJ() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.R_QuaRJColumn), Me.dtIMP_088.R_QuaRJColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.R_QuaRJColumn), Value, Me.dtIMP_088.R_QuaRJColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' The C_ quality group has five properties: TR, RK, RU, CE and RH. Each one is matched to the
   ''' R_ property with the same suffix by name only.
   ''' </summary>
   Public Property C_QuaTR() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.C_QuaTRColumn), Me.dtIMP_088.C_QuaTRColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.C_QuaTRColumn), Value, Me.dtIMP_088.C_QuaTRColumn.ColumnName)
       End Set
   End Property
   Public Property C_QuaRK() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.C_QuaRKColumn), Me.dtIMP_088.C_QuaRKColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.C_QuaRKColumn), Value, Me.dtIMP_088.C_QuaRKColumn.ColumnName)
       End Set
   End Property
   Public Property C_QuaRU() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.C_QuaRUColumn), Me.dtIMP_088.C_QuaRUColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.C_QuaRUColumn), Value, Me.dtIMP_088.C_QuaRUColumn.ColumnName)
       End Set
   End Property
   ''' <summary>
   ''' C_QuaCE reads and writes only C_QuaCEColumn, so assigning it leaves R_QuaCE as it was.
   ''' </summary>
   Public Property C_QuaCE() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.C_QuaCEColumn), Me.dtIMP_088.C_QuaCEColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           Me.SetField(Me(Me.dtIMP_088.C_QuaCEColumn), Value, Me.dtIMP_088.C_QuaCEColumn.ColumnName)
       End Set
   End Property
   Public Property C_QuaRH() As String
       Get
           Return GetFieldString(Me(Me.dtIMP_088.C_QuaRHColumn), Me.dtIMP_088.C_QuaRHColumn.ColumnName)
       End Get
       Set(ByVal Value As String)
           ' C_QuaRH is the last accessor. A column added to the table needs a property written in
           ' this same shape, taking its column object from dtIMP_088 and using the helper that
           ' matches its type.
           Me.SetField(Me(Me.dtIMP_088.C_QuaRHColumn), Value, Me.dtIMP_088.C_QuaRHColumn.ColumnName)
       End Set
   End Property
#End Region

#End Region

#End Region

End Class

End Class
