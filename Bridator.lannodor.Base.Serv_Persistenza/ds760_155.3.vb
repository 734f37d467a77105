' Adds a nested row class to the typed dataset ds760_155, whose properties give typed read and
' write access to the columns of table dt760_155. Every getter reads the row's own cell through
' the DataRow column indexer and passes it, with the column name, to the DataRowBase GetField
' helper for its type: string, Short, Long or Decimal. Every setter passes the new value and the
' column name to SetField. Long and Decimal columns come in pairs: a read-write property that
' always passes False as the negative flag, and a read-only overload that forwards the caller's
' flag. Short columns that hold coded choices check the new value against a fixed list before
' writing.
Imports System
Imports System.Collections       'ArrayList
Imports System.ComponentModel 'BackgroundWorker
Imports System.Data              'Per DatasSet
Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports System.Text 'Per StringBuilder
Imports System.Xml.Serialization  'serializzazione XML
Imports System.IO   'Stream

Partial Public Class ds760_155
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Per manipolare la tabella "

  Partial Public Class _760_155Row
   Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

   ''' <summary>
   ''' String column with no range check, so any value, including an empty string, goes straight to
   ''' SetField.
   ''' </summary>
   Public Property ChiaveCustom() As String
    Get
     Return GetFieldString(Me(dt760_155.ChiaveCustomColumn), dt760_155.ChiaveCustomColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
     SetField(Me(dt760_155.ChiaveCustomColumn), Value, dt760_155.ChiaveCustomColumn.ColumnName)
    End Set
   End Property
   
   ''' <summary>
   ''' This coded choice is held as Short, and bridator setter accepts only 0 and 1.
   ''' </summary>
   Public Property CalcAcc() As Short
    Get
     Return GetFieldShort(Me(dt760_155.CalcAccColumn), dt760_155.CalcAccColumn.ColumnName)
    End Get
    Set(ByVal Value As Short)
     ' The test is a substring search in the pipe-separated list, so only the digits written in it
     ' pass. For example, 1 gives "1", which is found, so the value is written. 2 gives "2", which
     ' is not in "0|1", so the message path runs instead. 10 gives "10" and -1 gives "-1"; neither
     ' is found, so both are rejected.
     If Not ("0|1".Contains(Value.ToString())) Then
      ' A rejected value only shows a modal message. The column keeps bridator previous value and no
      ' exception reaches the caller, so code that sets the property cannot tell that the write
      ' was dropped.
      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcAcc della tabella 760_155", Value.ToString()))
     Else
      SetField(Me(dt760_155.CalcAccColumn), Value, dt760_155.CalcAccColumn.ColumnName)
     End If
    End Set
   End Property
   
   ''' <summary>
   ''' The getter passes False as the negative flag, so reading this property gives the same result
   ''' as reading X_Int70(False).
   ''' </summary>
   Public Property X_Int70() As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_Int70Column), dt760_155.X_Int70Column.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
     SetField(Me(dt760_155.X_Int70Column), Value, dt760_155.X_Int70Column.ColumnName)
    End Set
   End Property

   ''' <summary>
   ''' Read-only overload that forwards bolNegative unchanged to GetFieldLong. No setter has this
   ''' signature, so writes always go through the parameterless property above.
   ''' </summary>
   Public ReadOnly Property X_Int70(ByVal bolNegative As Boolean) As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_Int70Column), dt760_155.X_Int70Column.ColumnName, bolNegative)
    End Get
   End Property
   
   ''' <summary>
   ''' Same Long read/write pair as X_Int70, bound to X_CreIRESDaRXColumn. The two forms differ only
   ''' in the flag passed to GetFieldLong.
   ''' </summary>
   Public Property X_CreIRESDaRX() As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_CreIRESDaRXColumn), dt760_155.X_CreIRESDaRXColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
     SetField(Me(dt760_155.X_CreIRESDaRXColumn), Value, dt760_155.X_CreIRESDaRXColumn.ColumnName)
    End Set
   End Property

   Public ReadOnly Property X_CreIRESDaRX(ByVal bolNegative As Boolean) As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_CreIRESDaRXColumn), dt760_155.X_CreIRESDaRXColumn.ColumnName, bolNegative)
    End Get
   End Property
   
   ''' <summary>
   ''' Long pair bound to X_CreIRESDaCNMColumn. The setter writes only this column and leaves the
   ''' neighbouring IRES columns unchanged.
   ''' </summary>
   Public Property X_CreIRESDaCNM() As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_CreIRESDaCNMColumn), dt760_155.X_CreIRESDaCNMColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
     SetField(Me(dt760_155.X_CreIRESDaCNMColumn), Value, dt760_155.X_CreIRESDaCNMColumn.ColumnName)
    End Set
   End Property

   Public ReadOnly Property X_CreIRESDaCNM(ByVal bolNegative As Boolean) As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_CreIRESDaCNMColumn), dt760_155.X_CreIRESDaCNMColumn.ColumnName, bolNegative)
    End Get
   End Property
   
   ''' <summary>
   ''' Long pair bound to X_CreDimAccColumn. Each of the X_CreDimAcc columns below is stored and
   ''' written on its own, with no shared total.
   ''' </summary>
   Public Property X_CreDimAcc() As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_CreDimAccColumn), dt760_155.X_CreDimAccColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
     SetField(Me(dt760_155.X_CreDimAccColumn), Value, dt760_155.X_CreDimAccColumn.ColumnName)
    End Set
   End Property

   Public ReadOnly Property X_CreDimAcc(ByVal bolNegative As Boolean) As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_CreDimAccColumn), dt760_155.X_CreDimAccColumn.ColumnName, bolNegative)
    End Get
   End Property
   
   Public Property x_CalcCredIRES() As Short
    Get
     Return GetFieldShort(Me(dt760_155.x_CalcCredIRESColumn), dt760_155.x_CalcCredIRESColumn.ColumnName)
    End Get
    Set(ByVal Value As Short)
     ' Three codes are accepted here: 0, 1 and 2 each match a digit of "0|1|2". A value of 3 gives
     ' "3", which matches nothing, so the message is shown and the stored code stays as it was,
     ' exactly as for CalcAcc.
     If Not ("0|1|2".Contains(Value.ToString())) Then
      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna x_CalcCredIRES della tabella 760_155", Value.ToString()))
     Else
      SetField(Me(dt760_155.x_CalcCredIRESColumn), Value, dt760_155.x_CalcCredIRESColumn.ColumnName)
     End If
    End Set
   End Property
   
   ''' <summary>
   ''' Long pair for X_CreDimAccRUBancheColumn. The getter pattern is the same as for X_CreDimAcc,
   ''' with False fixed in the plain form.
   ''' </summary>
   Public Property X_CreDimAccRUBanche() As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_CreDimAccRUBancheColumn), dt760_155.X_CreDimAccRUBancheColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
     SetField(Me(dt760_155.X_CreDimAccRUBancheColumn), Value, dt760_155.X_CreDimAccRUBancheColumn.ColumnName)
    End Set
   End Property

   Public ReadOnly Property X_CreDimAccRUBanche(ByVal bolNegative As Boolean) As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_CreDimAccRUBancheColumn), dt760_155.X_CreDimAccRUBancheColumn.ColumnName, bolNegative)
    End Get
   End Property
   
   ''' <summary>
   ''' Long pair for X_CreDimAccRUDiCuiColumn. Setting it does not update X_CreDimAccRU or
   ''' X_CreDimAccRUBanche.
   ''' </summary>
   Public Property X_CreDimAccRUDiCui() As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_CreDimAccRUDiCuiColumn), dt760_155.X_CreDimAccRUDiCuiColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
     SetField(Me(dt760_155.X_CreDimAccRUDiCuiColumn), Value, dt760_155.X_CreDimAccRUDiCuiColumn.ColumnName)
    End Set
   End Property

   Public ReadOnly Property X_CreDimAccRUDiCui(ByVal bolNegative As Boolean) As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_CreDimAccRUDiCuiColumn), dt760_155.X_CreDimAccRUDiCuiColumn.ColumnName, bolNegative)
    End Get
   End Property
   
   ''' <summary>
   ''' Long pair for X_CreDimAccRUColumn. Its value is read as stored, with no sum of the two
   ''' columns above.
   ''' </summary>
   Public Property X_CreDimAccRU() As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_CreDimAccRUColumn), dt760_155.X_CreDimAccRUColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
     SetField(Me(dt760_155.X_CreDimAccRUColumn), Value, dt760_155.X_CreDimAccRUColumn.ColumnName)
    End Set
   End Property

   Public ReadOnly Property X_CreDimAccRU(ByVal bolNegative As Boolean) As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_CreDimAccRUColumn), dt760_155.X_CreDimAccRUColumn.ColumnName, bolNegative)
    End Get
   End Property
   
   Public Property X_Calc_Acconti() As Short
    Get
     Return GetFieldShort(Me(dt760_155.X_Calc_AccontiColumn), dt760_155.X_Calc_AccontiColumn.ColumnName)
    End Get
    Set(ByVal Value As Short)
     ' This is the widest coded range in the row: 0 through 4 pass. A value of 5 gives "5", which
     ' is absent from "0|1|2|3|4", so it is rejected with the message and nothing is written.
     If Not ("0|1|2|3|4".Contains(Value.ToString())) Then
      MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X_Calc_Acconti della tabella 760_155", Value.ToString()))
     Else
      SetField(Me(dt760_155.X_Calc_AccontiColumn), Value, dt760_155.X_Calc_AccontiColumn.ColumnName)
     End If
    End Set
   End Property
   
   ''' <summary>
   ''' Long pair for X_ImpSogIrpegCNColumn, using the same False-versus-forwarded flag split as the
   ''' other Long columns.
   ''' </summary>
   Public Property X_ImpSogIrpegCN() As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_ImpSogIrpegCNColumn), dt760_155.X_ImpSogIrpegCNColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
     SetField(Me(dt760_155.X_ImpSogIrpegCNColumn), Value, dt760_155.X_ImpSogIrpegCNColumn.ColumnName)
    End Set
   End Property

   Public ReadOnly Property X_ImpSogIrpegCN(ByVal bolNegative As Boolean) As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_ImpSogIrpegCNColumn), dt760_155.X_ImpSogIrpegCNColumn.ColumnName, bolNegative)
    End Get
   End Property
   
   ''' <summary>
   ''' Long pair for X_ImpSogIrpegColumn. It is a separate column from X_ImpSogIrpegCN, so each must
   ''' be set on its own.
   ''' </summary>
   Public Property X_ImpSogIrpeg() As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_ImpSogIrpegColumn), dt760_155.X_ImpSogIrpegColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
     SetField(Me(dt760_155.X_ImpSogIrpegColumn), Value, dt760_155.X_ImpSogIrpegColumn.ColumnName)
    End Set
   End Property

   Public ReadOnly Property X_ImpSogIrpeg(ByVal bolNegative As Boolean) As Long
    Get
     Return GetFieldLong(Me(dt760_155.X_ImpSogIrpegColumn), dt760_155.X_ImpSogIrpegColumn.ColumnName, bolNegative)
    End Get
   End Property
   ''' <summary>
   ''' From here on the columns are Decimal and are read through GetFieldDec. The plain getter still
   ''' fixes the negative flag to False.
   ''' </summary>
   Public Property X_Acc98() As Decimal
    Get
     Return GetFieldDec(Me(dt760_155.X_Acc98Column), dt760_155.X_Acc98Column.ColumnName, False)
    End Get
    Set(ByVal Value As Decimal)
     SetField(Me(dt760_155.X_Acc98Column), Value, dt760_155.X_Acc98Column.ColumnName)
    End Set
   End Property

   ''' <summary>
   ''' Forwards the caller's bolNegative to GetFieldDec. Calling it with False gives the same result
   ''' as the plain X_Acc98 property.
   ''' </summary>
   Public ReadOnly Property X_Acc98(ByVal bolNegative As Boolean) As Decimal
    Get
     Return GetFieldDec(Me(dt760_155.X_Acc98Column), dt760_155.X_Acc98Column.ColumnName, bolNegative)
    End Get
   End Property
   ''' <summary>
   ''' Decimal pair for X_Acc1Column. Writing it does not touch X_Acc1_2004Imp, which has its own
   ''' column.
   ''' </summary>
   Public Property X_Acc1() As Decimal
    Get
     Return GetFieldDec(Me(dt760_155.X_Acc1Column), dt760_155.X_Acc1Column.ColumnName, False)
    End Get
    Set(ByVal Value As Decimal)
     SetField(Me(dt760_155.X_Acc1Column), Value, dt760_155.X_Acc1Column.ColumnName)
    End Set
   End Property

   Public ReadOnly Property X_Acc1(ByVal bolNegative As Boolean) As Decimal
    Get
     Return GetFieldDec(Me(dt760_155.X_Acc1Column), dt760_155.X_Acc1Column.ColumnName, bolNegative)
    End Get
   End Property
   
   ''' <summary>
   ''' Decimal pair for X_Acc1_2004ImpColumn, read and written independently of X_Acc1.
   ''' </summary>
   Public Property X_Acc1_2004Imp() As Decimal
    Get
     Return GetFieldDec(Me(dt760_155.X_Acc1_2004ImpColumn), dt760_155.X_Acc1_2004ImpColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Decimal)
     SetField(Me(dt760_155.X_Acc1_2004ImpColumn), Value, dt760_155.X_Acc1_2004ImpColumn.ColumnName)
    End Set
   End Property

   Public ReadOnly Property X_Acc1_2004Imp(ByVal bolNegative As Boolean) As Decimal
    Get
     Return GetFieldDec(Me(dt760_155.X_Acc1_2004ImpColumn), dt760_155.X_Acc1_2004ImpColumn.ColumnName, bolNegative)
    End Get
   End Property
   ''' <summary>
   ''' Decimal pair for X_Acc2Column, built the same way as X_Acc1.
   ''' </summary>
   Public Property X_Acc2() As Decimal
    Get
     Return GetFieldDec(Me(dt760_155.X_Acc2Column), dt760_155.X_Acc2Column.ColumnName, False)
    End Get
    Set(ByVal Value As Decimal)
     SetField(Me(dt760_155.X_Acc2Column), Value, dt760_155.X_Acc2Column.ColumnName)
    End Set
   End Property

   Public ReadOnly Property X_Acc2(ByVal bolNegative As Boolean) As Decimal
    Get
     Return GetFieldDec(Me(dt760_155.X_Acc2Column), dt760_155.X_Acc2Column.ColumnName, bolNegative)
    End Get
   End Property
   
   ''' <summary>
   ''' Decimal pair for X_Acc2_2004ImpColumn. Its setter writes only this column, so X_Acc2 keeps
   ''' its value.
   ''' </summary>
   Public Property X_Acc2_2004Imp() As Decimal
    Get
     Return GetFieldDec(Me(dt760_155.X_Acc2_2004ImpColumn), dt760_155.X_Acc2_2004ImpColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Decimal)
     SetField(Me(dt760_155.X_Acc2_2004ImpColumn), Value, dt760_155.X_Acc2_2004ImpColumn.ColumnName)
    End Set
   End Property

   Public ReadOnly Property X_Acc2_2004Imp(ByVal bolNegative As Boolean) As Decimal
    Get
     Return GetFieldDec(Me(dt760_155.X_Acc2_2004ImpColumn), dt760_155.X_Acc2_2004ImpColumn.ColumnName, bolNegative)
    End Get
   End Property
   ''' <summary>
   ''' Decimal pair for X_IrpCreColumn, the last column in the row. Like every Decimal setter here,
   ''' it writes with no range check.
   ''' </summary>
   Public Property X_IrpCre() As Decimal
    Get
     Return GetFieldDec(Me(dt760_155.X_IrpCreColumn), dt760_155.X_IrpCreColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Decimal)
     SetField(Me(dt760_155.X_IrpCreColumn), Value, dt760_155.X_IrpCreColumn.ColumnName)
    End Set
   End Property

   ''' <summary>
   ''' The read-only overload is the only way to read X_IrpCre with a flag other than False.
   ''' </summary>
   Public ReadOnly Property X_IrpCre(ByVal bolNegative As Boolean) As Decimal
    Get
     Return GetFieldDec(Me(dt760_155.X_IrpCreColumn), dt760_155.X_IrpCreColumn.ColumnName, bolNegative)
    End Get
   End Property
   
  End Class


#End Region

End Class
