' Exposes typed properties over the columns of a row class nested in the ds760_093 dataset class,
' so callers read and write cells as String, Int16 or Int64 instead of raw Object values. Each
' getter passes the current cell and its column name to a base-class reader picked by type:
' GetFieldString, GetFieldShort or GetFieldlong. Each setter passes the new value through SetField
' before writing the cell back. Calc_U and UtiCredRes check the value against a fixed list first,
' and show a message box instead of writing when it is not on the list. Most Int64 columns also
' have a read-only overload that takes a Boolean and forwards it to GetFieldlong, while the
' parameterless form forwards False.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class ds760_093
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _760_093Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Every access looks up the column object through dt760_093 again rather than caching it. The
    ''' cell is indexed by that column object, and the column name is used only as an argument to
    ''' the base-class helpers.
    ''' </summary>
    Public Property DatVar() As String
      Get
        ' The raw cell is handed over as Object, and a DataRow cell can hold DBNull. How an empty
        ' cell turns into a String is decided inside GetFieldString, not here.
        Return Me.GetFieldString(Me(Me.dt760_093.DatVarColumn), Me.dt760_093.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' All setters follow this order. Read the current cell into cell, pass it with the new value
        ' and the column name to SetField, then store it back into the column. The column ends up
        ' holding whatever cell contains after SetField, not necessarily value itself. Any new setter
        ' should keep all three steps.
        Dim cell As Object = Me(Me.dt760_093.DatVarColumn)
        SetField(cell, value, Me.dt760_093.DatVarColumn.ColumnName)
        ' Assigning through the DataRow indexer is the step that actually changes the row. It
        ' raises the table's column-change events and can move the row's RowState to Modified,
        ' which writing only to the local cell would not do.
        Me(Me.dt760_093.DatVarColumn) = cell
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_093.OraVarColumn), Me.dt760_093.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Dim cell As Object = Me(Me.dt760_093.OraVarColumn)
        SetField(cell, value, Me.dt760_093.OraVarColumn.ColumnName)
        Me(Me.dt760_093.OraVarColumn) = cell
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        ' FlagEdit is held as a String, and its setter applies no check on content, unlike the
        ' Int16 columns Calc_U and UtiCredRes.
        Return Me.GetFieldString(Me(Me.dt760_093.FlagEditColumn), Me.dt760_093.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Dim cell As Object = Me(Me.dt760_093.FlagEditColumn)
        SetField(cell, value, Me.dt760_093.FlagEditColumn.ColumnName)
        Me(Me.dt760_093.FlagEditColumn) = cell
      End Set
    End Property

    Public Property ChiavePadre() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_093.ChiavePadreColumn), Me.dt760_093.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Dim cell As Object = Me(Me.dt760_093.ChiavePadreColumn)
        SetField(cell, value, Me.dt760_093.ChiavePadreColumn.ColumnName)
        Me(Me.dt760_093.ChiavePadreColumn) = cell
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_093.ChiaveCustomColumn), Me.dt760_093.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Dim cell As Object = Me(Me.dt760_093.ChiaveCustomColumn)
        SetField(cell, value, Me.dt760_093.ChiaveCustomColumn.ColumnName)
        Me(Me.dt760_093.ChiaveCustomColumn) = cell
      End Set
    End Property

    Public Property ForzaQuadro() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_093.ForzaQuadroColumn), Me.dt760_093.ForzaQuadroColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Dim cell As Object = Me(Me.dt760_093.ForzaQuadroColumn)
        SetField(cell, value, Me.dt760_093.ForzaQuadroColumn.ColumnName)
        Me(Me.dt760_093.ForzaQuadroColumn) = cell
      End Set
    End Property

    ''' <summary>
    ''' The allowed-value check applies only to writes. The getter passes whatever the cell holds to
    ''' GetFieldShort, so a value placed in the cell by other means is read without validation.
    ''' </summary>
    Public Property Calc_U() As Int16
      Get
        Return Me.GetFieldShort(Me(Me.dt760_093.Calc_UColumn), Me.dt760_093.Calc_UColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' The test is a substring search in the text "0|1". Value 1 gives "1", which is found, so
        ' the write goes ahead. Value 2 gives "2", which is not found, so the message box shows
        ' instead. Int16.ToString never yields a "|", and neither "10" nor "-1" occurs in the
        ' text, so only 0 and 1 pass.
        If Not "0|1".Contains(value.ToString()) Then
          ' A rejected value only raises a message box. The column keeps bridator previous value and no
          ' exception is thrown, so a caller cannot tell from the assignment that the write was
          ' skipped. MsgBox blocks until it is dismissed.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_U della tabella 760_093", value.ToString()))
        Else
          Dim cell As Object = Me(Me.dt760_093.Calc_UColumn)
          SetField(cell, value, Me.dt760_093.Calc_UColumn.ColumnName)
          Me(Me.dt760_093.Calc_UColumn) = cell
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same guarded pattern as Calc_U, with a wider list of accepted values.
    ''' </summary>
    Public Property UtiCredRes() As Int16
      Get
        Return Me.GetFieldShort(Me(Me.dt760_093.UtiCredResColumn), Me.dt760_093.UtiCredResColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Against "0|1|2|3", value 3 yields "3" and is written, while 4 or 12 is not found and
        ' triggers the message. Accepting another value means adding it both to this literal and
        ' to the matching text in the message.
        If Not "0|1|2|3".Contains(value.ToString()) Then
          ' The message embeds the rejected value together with the column and table names. Each
          ' guarded setter therefore carries its own literal, which must be kept in step with its
          ' check.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCredRes della tabella 760_093", value.ToString()))
        Else
          Dim cell As Object = Me(Me.dt760_093.UtiCredResColumn)
          SetField(cell, value, Me.dt760_093.UtiCredResColumn.ColumnName)
          Me(Me.dt760_093.UtiCredResColumn) = cell
        End If
      End Set
    End Property

    ''' <summary>
    ''' From here on, most Int64 columns come as a pair: a read-write property and a read-only
    ''' overload of the same name that takes a Boolean. VB picks the overload by argument count, so
    ''' row.CreResSezI reads with False and row.CreResSezI(True) forwards True to GetFieldlong.
    ''' </summary>
    Public Property CreResSezI() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.CreResSezIColumn), Me.dt760_093.CreResSezIColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        ' Any Int64 is passed to SetField, including negative values. There is no range check here
        ' as there is for the Int16 columns.
        Dim cell As Object = Me(Me.dt760_093.CreResSezIColumn)
        SetField(cell, value, Me.dt760_093.CreResSezIColumn.ColumnName)
        Me(Me.dt760_093.CreResSezIColumn) = cell
      End Set
    End Property

    ''' <summary>
    ''' This overload has no setter, so storing a value always goes through the parameterless
    ''' CreResSezI. The Boolean reaches only GetFieldlong, so it can change how the stored value is
    ''' read back but never what is stored.
    ''' </summary>
    Public ReadOnly Property CreResSezI(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.CreResSezIColumn), Me.dt760_093.CreResSezIColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CreRicSezI() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.CreRicSezIColumn), Me.dt760_093.CreRicSezIColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Dim cell As Object = Me(Me.dt760_093.CreRicSezIColumn)
        SetField(cell, value, Me.dt760_093.CreRicSezIColumn.ColumnName)
        Me(Me.dt760_093.CreRicSezIColumn) = cell
      End Set
    End Property

    Public ReadOnly Property CreRicSezI(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.CreRicSezIColumn), Me.dt760_093.CreRicSezIColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CreSpettc1Perd() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.CreSpettc1PerdColumn), Me.dt760_093.CreSpettc1PerdColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Dim cell As Object = Me(Me.dt760_093.CreSpettc1PerdColumn)
        SetField(cell, value, Me.dt760_093.CreSpettc1PerdColumn.ColumnName)
        Me(Me.dt760_093.CreSpettc1PerdColumn) = cell
      End Set
    End Property

    Public ReadOnly Property CreSpettc1Perd(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.CreSpettc1PerdColumn), Me.dt760_093.CreSpettc1PerdColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CreSpettPer() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.CreSpettPerColumn), Me.dt760_093.CreSpettPerColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Dim cell As Object = Me(Me.dt760_093.CreSpettPerColumn)
        SetField(cell, value, Me.dt760_093.CreSpettPerColumn.ColumnName)
        Me(Me.dt760_093.CreSpettPerColumn) = cell
      End Set
    End Property

    Public ReadOnly Property CreSpettPer(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.CreSpettPerColumn), Me.dt760_093.CreSpettPerColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Riten() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.RitenColumn), Me.dt760_093.RitenColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Dim cell As Object = Me(Me.dt760_093.RitenColumn)
        SetField(cell, value, Me.dt760_093.RitenColumn.ColumnName)
        Me(Me.dt760_093.RitenColumn) = cell
      End Set
    End Property

    Public ReadOnly Property Riten(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.RitenColumn), Me.dt760_093.RitenColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property RitIVA() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.RitIVAColumn), Me.dt760_093.RitIVAColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Dim cell As Object = Me(Me.dt760_093.RitIVAColumn)
        SetField(cell, value, Me.dt760_093.RitIVAColumn.ColumnName)
        Me(Me.dt760_093.RitIVAColumn) = cell
      End Set
    End Property

    Public ReadOnly Property RitIVA(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.RitIVAColumn), Me.dt760_093.RitIVAColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property IVASaldo() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.IVASaldoColumn), Me.dt760_093.IVASaldoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Dim cell As Object = Me(Me.dt760_093.IVASaldoColumn)
        SetField(cell, value, Me.dt760_093.IVASaldoColumn.ColumnName)
        Me(Me.dt760_093.IVASaldoColumn) = cell
      End Set
    End Property

    Public ReadOnly Property IVASaldo(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.IVASaldoColumn), Me.dt760_093.IVASaldoColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' IRESAcconti17 and IRESAcconti, IRESSaldo17 and IRESSaldo, and ImpSost17 and ImpSost each map
    ''' to separate column objects. Setting one property of a pair leaves the other cell untouched.
    ''' </summary>
    Public Property IRESAcconti17() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.IRESAcconti17Column), Me.dt760_093.IRESAcconti17Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Dim cell As Object = Me(Me.dt760_093.IRESAcconti17Column)
        SetField(cell, value, Me.dt760_093.IRESAcconti17Column.ColumnName)
        Me(Me.dt760_093.IRESAcconti17Column) = cell
      End Set
    End Property

    Public ReadOnly Property IRESAcconti17(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.IRESAcconti17Column), Me.dt760_093.IRESAcconti17Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property IRESAcconti() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.IRESAccontiColumn), Me.dt760_093.IRESAccontiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Dim cell As Object = Me(Me.dt760_093.IRESAccontiColumn)
        SetField(cell, value, Me.dt760_093.IRESAccontiColumn.ColumnName)
        Me(Me.dt760_093.IRESAccontiColumn) = cell
      End Set
    End Property

    Public ReadOnly Property IRESAcconti(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.IRESAccontiColumn), Me.dt760_093.IRESAccontiColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property IRESSaldo17() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.IRESSaldo17Column), Me.dt760_093.IRESSaldo17Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Dim cell As Object = Me(Me.dt760_093.IRESSaldo17Column)
        SetField(cell, value, Me.dt760_093.IRESSaldo17Column.ColumnName)
        Me(Me.dt760_093.IRESSaldo17Column) = cell
      End Set
    End Property

    Public ReadOnly Property IRESSaldo17(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.IRESSaldo17Column), Me.dt760_093.IRESSaldo17Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property IRESSaldo() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.IRESSaldoColumn), Me.dt760_093.IRESSaldoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Dim cell As Object = Me(Me.dt760_093.IRESSaldoColumn)
        SetField(cell, value, Me.dt760_093.IRESSaldoColumn.ColumnName)
        Me(Me.dt760_093.IRESSaldoColumn) = cell
      End Set
    End Property

    Public ReadOnly Property IRESSaldo(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.IRESSaldoColumn), Me.dt760_093.IRESSaldoColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpSost17() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.ImpSost17Column), Me.dt760_093.ImpSost17Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Dim cell As Object = Me(Me.dt760_093.ImpSost17Column)
        SetField(cell, value, Me.dt760_093.ImpSost17Column.ColumnName)
        Me(Me.dt760_093.ImpSost17Column) = cell
      End Set
    End Property

    Public ReadOnly Property ImpSost17(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.ImpSost17Column), Me.dt760_093.ImpSost17Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpSost() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.ImpSostColumn), Me.dt760_093.ImpSostColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Dim cell As Object = Me(Me.dt760_093.ImpSostColumn)
        SetField(cell, value, Me.dt760_093.ImpSostColumn.ColumnName)
        Me(Me.dt760_093.ImpSostColumn) = cell
      End Set
    End Property

    Public ReadOnly Property ImpSost(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.ImpSostColumn), Me.dt760_093.ImpSostColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Unlike the Int64 properties above it, IRAP has no read-only Boolean overload. Through this
    ''' class it can only be read with the GetFieldlong flag set to False.
    ''' </summary>
    Public Property IRAP() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_093.IRAPColumn), Me.dt760_093.IRAPColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Dim cell As Object = Me(Me.dt760_093.IRAPColumn)
        SetField(cell, value, Me.dt760_093.IRAPColumn.ColumnName)
        Me(Me.dt760_093.IRAPColumn) = cell
      End Set
    End Property

  End Class

End Class
