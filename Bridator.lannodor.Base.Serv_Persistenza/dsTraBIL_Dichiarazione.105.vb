' Exposes Int64 columns of the _BIL_006Row data row as typed properties, each a thin wrapper that
' reads or writes one cell through the helpers GetFieldlong and SetField. Every column has two
' properties: a read/write one whose getter passes False as the last argument of GetFieldlong, and
' a read-only overload taking bolNegative that forwards the flag unchanged. Each accessor indexes
' the row with a ...Column member of dtBIL_006 and also passes that member's ColumnName. No
' property reads another column or holds state of its own, so the row's data is the only shared
' state and the accessors can be called in any order. Both classes are Partial, so these members
' merge with other declarations of the same types.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
  Inherits DataSetBase

  Partial Public Class _BIL_006Row
    Inherits DataRowBase

#Region " Proprieta "

    ''' <summary>
    ''' The parameterless form is the one used for plain reads and assignments such as row.NoGaraD9
    ''' = 5. Supplying an argument selects the read-only overload below instead. Only this form has
    ''' a setter.
    ''' </summary>
    Public Property NoGaraD9() As Int64
      Get
        ' Me(column) is the DataRow indexer, so the helper receives the cell's value, which can be
        ' DBNull.Value, and not the column itself. The ColumnName is therefore the only way the
        ' helper can tell which column it is handling. On a deleted row, the indexer throws before
        ' GetFieldlong runs.
        Return GetFieldlong( _
                  Me(dtBIL_006.NoGaraD9Column), _
                  dtBIL_006.NoGaraD9Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        ' With Option Strict Off, a caller can assign a Double here. It is converted to Int64
        ' before the call, rounding half to even, so 2.5 is stored as 2 and 3.5 as 4. A value
        ' outside the Int64 range throws OverflowException at that conversion. The explicit (Of
        ' Int64) fixes the type argument, so it is not inferred from the arguments.
        SetField(Of Int64)( _
                  Me(dtBIL_006.NoGaraD9Column), _
                  Value, dtBIL_006.NoGaraD9Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The flag is passed to GetFieldlong unchanged. NoGaraD9(False) therefore makes exactly the
    ''' same call as the parameterless getter and returns the same value. The overload is read-only,
    ''' so it can only be read.
    ''' </summary>
    Public ReadOnly Property NoGaraD9(ByVal bolNegative As Boolean) As Int64
      Get
        ' The column object and bridator ColumnName must come from the same ...Column member.
        ' When a property is copied for a new column, both references have to be changed
        ' together.
        Return GetFieldlong( _
                  Me(dtBIL_006.NoGaraD9Column), _
                  dtBIL_006.NoGaraD9Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Starts the D10 group: IpotecheD10, PegniD10, PrivilegiD10, TotGaraD10 and NoGaraD10. The D11
    ''' and D11b groups below repeat the same five columns with the same pattern.
    ''' </summary>
    Public Property IpotecheD10() As Int64
      Get
        ' The getter fixes the flag at False, the same as calling the overload below with False.
        Return GetFieldlong( _
                  Me(dtBIL_006.IpotecheD10Column), _
                  dtBIL_006.IpotecheD10Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        ' The new value is stored only through what SetField does. The overload below has no
        ' setter, so this is the only way to write IpotecheD10.
        SetField(Of Int64)( _
                  Me(dtBIL_006.IpotecheD10Column), _
                  Value, dtBIL_006.IpotecheD10Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Reads the same cell as IpotecheD10; only the flag given to GetFieldlong can differ.
    ''' </summary>
    Public ReadOnly Property IpotecheD10(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.IpotecheD10Column), _
                  dtBIL_006.IpotecheD10Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The pattern is the same as for IpotecheD10, but it is bound to PegniD10Column.
    ''' </summary>
    Public Property PegniD10() As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.PegniD10Column), _
                  dtBIL_006.PegniD10Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        ' For row.PegniD10 = 250, the call is SetField(Of Int64)(current cell value, 250, "name of
        ' PegniD10Column"). The first and third arguments must come from the same column member.
        SetField(Of Int64)( _
                  Me(dtBIL_006.PegniD10Column), _
                  Value, dtBIL_006.PegniD10Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property PegniD10(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.PegniD10Column), _
                  dtBIL_006.PegniD10Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The pattern is the same as for IpotecheD10, but it is bound to PrivilegiD10Column.
    ''' </summary>
    Public Property PrivilegiD10() As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.PrivilegiD10Column), _
                  dtBIL_006.PrivilegiD10Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Of Int64)( _
                  Me(dtBIL_006.PrivilegiD10Column), _
                  Value, dtBIL_006.PrivilegiD10Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' PrivilegiD10(False) and PrivilegiD10 make the same GetFieldlong call.
    ''' </summary>
    Public ReadOnly Property PrivilegiD10(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.PrivilegiD10Column), _
                  dtBIL_006.PrivilegiD10Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' TotGaraD10 is a column of bridator own. Nothing in this row class computes it from
    ''' IpotecheD10, PegniD10 and PrivilegiD10, so changing those three leaves it unchanged.
    ''' </summary>
    Public Property TotGaraD10() As Int64
      Get
        ' Reads the stored cell exactly like the other getters and does no arithmetic on the D10
        ' columns.
        Return GetFieldlong( _
                  Me(dtBIL_006.TotGaraD10Column), _
                  dtBIL_006.TotGaraD10Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Of Int64)( _
                  Me(dtBIL_006.TotGaraD10Column), _
                  Value, dtBIL_006.TotGaraD10Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The flag is forwarded as given, as in the overloads of the other D10 columns.
    ''' </summary>
    Public ReadOnly Property TotGaraD10(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.TotGaraD10Column), _
                  dtBIL_006.TotGaraD10Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The pattern is the same as for NoGaraD9, but it belongs to the D10 group and is bound to
    ''' NoGaraD10Column.
    ''' </summary>
    Public Property NoGaraD10() As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.NoGaraD10Column), _
                  dtBIL_006.NoGaraD10Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Of Int64)( _
                  Me(dtBIL_006.NoGaraD10Column), _
                  Value, dtBIL_006.NoGaraD10Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Reads the same cell as NoGaraD10 with the caller's flag.
    ''' </summary>
    Public ReadOnly Property NoGaraD10(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.NoGaraD10Column), _
                  dtBIL_006.NoGaraD10Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Starts the D11 group, which mirrors the five D10 columns through the ...D11Column members.
    ''' </summary>
    Public Property IpotecheD11() As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.IpotecheD11Column), _
                  dtBIL_006.IpotecheD11Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Of Int64)( _
                  Me(dtBIL_006.IpotecheD11Column), _
                  Value, dtBIL_006.IpotecheD11Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Reads the same cell as IpotecheD11 with the caller's flag.
    ''' </summary>
    Public ReadOnly Property IpotecheD11(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.IpotecheD11Column), _
                  dtBIL_006.IpotecheD11Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The pattern is the same as for PegniD10, but it is bound to PegniD11Column.
    ''' </summary>
    Public Property PegniD11() As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.PegniD11Column), _
                  dtBIL_006.PegniD11Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Of Int64)( _
                  Me(dtBIL_006.PegniD11Column), _
                  Value, dtBIL_006.PegniD11Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property PegniD11(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.PegniD11Column), _
                  dtBIL_006.PegniD11Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The pattern is the same as for PrivilegiD10, but it is bound to PrivilegiD11Column.
    ''' </summary>
    Public Property PrivilegiD11() As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.PrivilegiD11Column), _
                  dtBIL_006.PrivilegiD11Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Of Int64)( _
                  Me(dtBIL_006.PrivilegiD11Column), _
                  Value, dtBIL_006.PrivilegiD11Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property PrivilegiD11(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.PrivilegiD11Column), _
                  dtBIL_006.PrivilegiD11Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Like TotGaraD10, this column is read and written as stored and is not derived here from the
    ''' other D11 columns.
    ''' </summary>
    Public Property TotGaraD11() As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.TotGaraD11Column), _
                  dtBIL_006.TotGaraD11Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Of Int64)( _
                  Me(dtBIL_006.TotGaraD11Column), _
                  Value, dtBIL_006.TotGaraD11Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TotGaraD11(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.TotGaraD11Column), _
                  dtBIL_006.TotGaraD11Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The pattern is the same as for NoGaraD10, but it is bound to NoGaraD11Column.
    ''' </summary>
    Public Property NoGaraD11() As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.NoGaraD11Column), _
                  dtBIL_006.NoGaraD11Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Of Int64)( _
                  Me(dtBIL_006.NoGaraD11Column), _
                  Value, dtBIL_006.NoGaraD11Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Reads the same cell as NoGaraD11 with the caller's flag.
    ''' </summary>
    Public ReadOnly Property NoGaraD11(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.NoGaraD11Column), _
                  dtBIL_006.NoGaraD11Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Starts the D11b group, which mirrors the five D11 columns through the ...D11bColumn members.
    ''' </summary>
    Public Property IpotecheD11b() As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.IpotecheD11bColumn), _
                  dtBIL_006.IpotecheD11bColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Of Int64)( _
                  Me(dtBIL_006.IpotecheD11bColumn), _
                  Value, dtBIL_006.IpotecheD11bColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Reads the same cell as IpotecheD11b with the caller's flag.
    ''' </summary>
    Public ReadOnly Property IpotecheD11b(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.IpotecheD11bColumn), _
                  dtBIL_006.IpotecheD11bColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The pattern is the same as for PegniD11, but it is bound to PegniD11bColumn.
    ''' </summary>
    Public Property PegniD11b() As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.PegniD11bColumn), _
                  dtBIL_006.PegniD11bColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Of Int64)( _
                  Me(dtBIL_006.PegniD11bColumn), _
                  Value, dtBIL_006.PegniD11bColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property PegniD11b(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.PegniD11bColumn), _
                  dtBIL_006.PegniD11bColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The pattern is the same as for PrivilegiD11, but it is bound to PrivilegiD11bColumn.
    ''' </summary>
    Public Property PrivilegiD11b() As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.PrivilegiD11bColumn), _
                  dtBIL_006.PrivilegiD11bColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Of Int64)( _
                  Me(dtBIL_006.PrivilegiD11bColumn), _
                  Value, dtBIL_006.PrivilegiD11bColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property PrivilegiD11b(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.PrivilegiD11bColumn), _
                  dtBIL_006.PrivilegiD11bColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Like the other TotGara columns, this value is stored and returned as given and is not
    ''' derived from the D11b columns.
    ''' </summary>
    Public Property TotGaraD11b() As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.TotGaraD11bColumn), _
                  dtBIL_006.TotGaraD11bColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Of Int64)( _
                  Me(dtBIL_006.TotGaraD11bColumn), _
                  Value, dtBIL_006.TotGaraD11bColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TotGaraD11b(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.TotGaraD11bColumn), _
                  dtBIL_006.TotGaraD11bColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The pattern is the same as for NoGaraD11, but it is bound to NoGaraD11bColumn.
    ''' </summary>
    Public Property NoGaraD11b() As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.NoGaraD11bColumn), _
                  dtBIL_006.NoGaraD11bColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Of Int64)( _
                  Me(dtBIL_006.NoGaraD11bColumn), _
                  Value, dtBIL_006.NoGaraD11bColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Reads the same cell as NoGaraD11b with the caller's flag.
    ''' </summary>
    Public ReadOnly Property NoGaraD11b(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.NoGaraD11bColumn), _
                  dtBIL_006.NoGaraD11bColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' IpotecheD12 is the only D12 column handled by these accessors.
    ''' </summary>
    Public Property IpotecheD12() As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.IpotecheD12Column), _
                  dtBIL_006.IpotecheD12Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        ' The setter has the same call shape as the others, with both arguments taken from
        ' IpotecheD12Column.
        SetField(Of Int64)( _
                  Me(dtBIL_006.IpotecheD12Column), _
                  Value, dtBIL_006.IpotecheD12Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Reads the same cell as IpotecheD12 with the caller's flag.
    ''' </summary>
    Public ReadOnly Property IpotecheD12(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong( _
                  Me(dtBIL_006.IpotecheD12Column), _
                  dtBIL_006.IpotecheD12Column.ColumnName, bolNegative)
      End Get
    End Property

#End Region

  End Class

End Class
