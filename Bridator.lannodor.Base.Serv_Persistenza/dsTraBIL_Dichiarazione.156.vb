' Exposes each column of a row in the BIL_088 table as a String property on a row class nested
' inside the data set class. Every property works the same two ways. The getter reads the cell
' through the row's DataColumn indexer and passes it, with that column's current name, to
' GetFieldString. The setter passes the cell, the new value and the name to SetField. All column
' lookups go through dtBIL_088, so any property access raises NullReferenceException if that
' reference is Nothing.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
  Inherits DataSetBase

  Partial Public Class _BIL_088Row
    Inherits DataRowBase

#Region " Column: Bil_N28 "
    ''' <summary>
    ''' Bil_N28 sets the pattern the other properties copy. The getter and the setter both find the
    ''' cell through the table's column object and pass that column's ColumnName as an extra
    ''' argument. Renaming the column in the table therefore changes the name passed on, while this
    ''' property's own name stays fixed.
    ''' </summary>
    Public Property Bil_N28() As String
      Get
        ' The row is indexed by the DataColumn object rather than by bridator name, so the column has
        ' to belong to this row's table. ADO.NET throws an ArgumentException when a DataColumn
        ' from a different table is used as the index.
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N28Column), Me.dtBIL_088.Bil_N28Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' The current cell value is read through the indexer before SetField runs. If the row's
        ' state is Deleted, the setter therefore throws DeletedRowInaccessibleException from that
        ' read, just as the getter does.
        SetField(Me(Me.dtBIL_088.Bil_N28Column), Value, Me.dtBIL_088.Bil_N28Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N34 "
    Public Property Bil_N34() As String
      Get
        ' A null cell comes back from the indexer as DBNull.Value, not Nothing, so turning a
        ' database null into a String result is left entirely to GetFieldString.
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N34Column), Me.dtBIL_088.Bil_N34Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Option Strict is Off, so if SetField declares a narrower parameter type than Object,
        ' passing the indexer's Object still compiles. The narrowing is then checked only at run
        ' time and can throw InvalidCastException.
        SetField(Me(Me.dtBIL_088.Bil_N34Column), Value, Me.dtBIL_088.Bil_N34Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N69 "
    Public Property Bil_N69() As String
      Get
        ' The column object is fetched from dtBIL_088 twice per call, once for the cell and once
        ' for its name. Both fetches use the same accessor, so the name always belongs to the cell
        ' being read.
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N69Column), Me.dtBIL_088.Bil_N69Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Value is passed through unchanged. This property makes no check on length, format or
        ' Nothing for Bil_N69 before handing it to SetField.
        SetField(Me(Me.dtBIL_088.Bil_N69Column), Value, Me.dtBIL_088.Bil_N69Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N35 "
    Public Property Bil_N35() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N35Column), Me.dtBIL_088.Bil_N35Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.Bil_N35Column), Value, Me.dtBIL_088.Bil_N35Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N37 "
    Public Property Bil_N37() As String
      Get
        ' Each read goes back to the row and caches nothing. Two reads of Bil_N37 can therefore
        ' differ if the cell changed in between, whether through the indexer, another property or
        ' a merge into the data set.
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N37Column), Me.dtBIL_088.Bil_N37Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.Bil_N37Column), Value, Me.dtBIL_088.Bil_N37Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N38 "
    Public Property Bil_N38() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N38Column), Me.dtBIL_088.Bil_N38Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.Bil_N38Column), Value, Me.dtBIL_088.Bil_N38Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N40 "
    Public Property Bil_N40() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N40Column), Me.dtBIL_088.Bil_N40Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.Bil_N40Column), Value, Me.dtBIL_088.Bil_N40Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N41 "
    ''' <summary>
    ''' The properties are declared in the order shown, not sorted by their numeric suffix. Lookup
    ''' is by column object, so a property's place in this class says nothing about the column's
    ''' position in the table.
    ''' </summary>
    Public Property Bil_N41() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N41Column), Me.dtBIL_088.Bil_N41Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.Bil_N41Column), Value, Me.dtBIL_088.Bil_N41Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N42 "
    Public Property Bil_N42() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N42Column), Me.dtBIL_088.Bil_N42Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.Bil_N42Column), Value, Me.dtBIL_088.Bil_N42Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N44 "
    Public Property Bil_N44() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N44Column), Me.dtBIL_088.Bil_N44Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.Bil_N44Column), Value, Me.dtBIL_088.Bil_N44Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N46 "
    Public Property Bil_N46() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N46Column), Me.dtBIL_088.Bil_N46Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.Bil_N46Column), Value, Me.dtBIL_088.Bil_N46Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N52 "
    Public Property Bil_N52() As String
      Get
        ' The default indexer returns the row's default version. That is the proposed value while
        ' an edit begun with BeginEdit is open, and the current value otherwise.
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N52Column), Me.dtBIL_088.Bil_N52Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.Bil_N52Column), Value, Me.dtBIL_088.Bil_N52Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N53 "
    Public Property Bil_N53() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N53Column), Me.dtBIL_088.Bil_N53Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.Bil_N53Column), Value, Me.dtBIL_088.Bil_N53Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N55 "
    Public Property Bil_N55() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N55Column), Me.dtBIL_088.Bil_N55Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.Bil_N55Column), Value, Me.dtBIL_088.Bil_N55Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N64 "
    Public Property Bil_N64() As String
      Get
        ' A bad column reference shows up at the first access to Bil_N64, not when the row is
        ' created, because the column is resolved again on every call.
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N64Column), Me.dtBIL_088.Bil_N64Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.Bil_N64Column), Value, Me.dtBIL_088.Bil_N64Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: Bil_N67 "
    Public Property Bil_N67() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.Bil_N67Column), Me.dtBIL_088.Bil_N67Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.Bil_N67Column), Value, Me.dtBIL_088.Bil_N67Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: RichC_B01 "
    Public Property RichC_B01() As String
      Get
        ' The RichC_ columns use the same read and write calls as the Bil_N columns, and nothing
        ' in this row class treats the two groups differently.
        Return GetFieldString(Me(Me.dtBIL_088.RichC_B01Column), Me.dtBIL_088.RichC_B01Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.RichC_B01Column), Value, Me.dtBIL_088.RichC_B01Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: RichC_B02 "
    Public Property RichC_B02() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.RichC_B02Column), Me.dtBIL_088.RichC_B02Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.RichC_B02Column), Value, Me.dtBIL_088.RichC_B02Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: RichC_B16 "
    Public Property RichC_B16() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.RichC_B16Column), Me.dtBIL_088.RichC_B16Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.RichC_B16Column), Value, Me.dtBIL_088.RichC_B16Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: RichC_B17 "
    Public Property RichC_B17() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.RichC_B17Column), Me.dtBIL_088.RichC_B17Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.RichC_B17Column), Value, Me.dtBIL_088.RichC_B17Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: RichC_B03 "
    Public Property RichC_B03() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.RichC_B03Column), Me.dtBIL_088.RichC_B03Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.RichC_B03Column), Value, Me.dtBIL_088.RichC_B03Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: RichC_B18 "
    Public Property RichC_B18() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.RichC_B18Column), Me.dtBIL_088.RichC_B18Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.RichC_B18Column), Value, Me.dtBIL_088.RichC_B18Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: RichC_B19 "
    Public Property RichC_B19() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.RichC_B19Column), Me.dtBIL_088.RichC_B19Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.RichC_B19Column), Value, Me.dtBIL_088.RichC_B19Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: RichC_B20 "
    Public Property RichC_B20() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.RichC_B20Column), Me.dtBIL_088.RichC_B20Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.RichC_B20Column), Value, Me.dtBIL_088.RichC_B20Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: RichC_B04 "
    Public Property RichC_B04() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.RichC_B04Column), Me.dtBIL_088.RichC_B04Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.RichC_B04Column), Value, Me.dtBIL_088.RichC_B04Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: RichC_B05 "
    Public Property RichC_B05() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.RichC_B05Column), Me.dtBIL_088.RichC_B05Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.RichC_B05Column), Value, Me.dtBIL_088.RichC_B05Column.ColumnName)
      End Set
    End Property
#End Region

#Region " Column: RichC_B06 "
    ''' <summary>
    ''' To add a column, copy one region and change the property name and all four column references
    ''' inside it. If one reference is left pointing at another column, the getter or setter will
    ''' touch one cell while passing another column's name.
    ''' </summary>
    Public Property RichC_B06() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_088.RichC_B06Column), Me.dtBIL_088.RichC_B06Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dtBIL_088.RichC_B06Column), Value, Me.dtBIL_088.RichC_B06Column.ColumnName)
      End Set
    End Property
#End Region

  End Class

End Class
