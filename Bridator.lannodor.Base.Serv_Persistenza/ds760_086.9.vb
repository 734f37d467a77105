' Gives the typed row of the ds760_086 data set thirty Int16 properties, each bound to one column
' reached through dt760_086. Every getter hands the row cell and the column's name to the
' inherited GetFieldShort and returns its result. Every setter hands the cell, the new Int16 and
' the same name to the inherited SetField. The properties keep no state of their own, so the
' DataRow cell is the one place a value lives, and any conversion or checking is done by the
' helpers. No property depends on another, so they may be read or written in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_086
  Inherits DataSetBase

  Partial Public Class _760_086Row
    Inherits DataRowBase


    ''' <summary>
    ''' Each counter below follows the same pattern, so the rules noted on this property and bridator
    ''' accessors apply to every one of them. The counter is an Int16 and holds -32768 to 32767. A
    ''' wider value, such as an Integer of 40000, does not fit. Under Option Strict On it fails at
    ''' compile time. Otherwise the implicit narrowing conversion at the call site throws an
    ''' OverflowException, unless integer overflow checks are turned off. A Long or Integer of
    ''' 300, by contrast, converts without loss.
    ''' </summary>
    Public Property D_NumModRO() As Int16
      Get
        ' The row indexer takes the DataColumn object itself, so the cell is found by the column's
        ' identity rather than by its position or name. The name is passed separately for the
        ' helper's use only. The getter adds no test of its own, so whatever GetFieldShort does
        ' with a DBNull cell is exactly what callers get.
        Return GetFieldShort(Me(dt760_086.D_NumModROColumn), dt760_086.D_NumModROColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' The column object is used three times in each accessor: to pick the cell, to give bridator
        ' name, and in the same way in the getter. When adding or copying a counter, change all
        ' three references in both Get and Set together. Otherwise the property reads one column
        ' and writes another, or reports the wrong column name to the helper. Because Value is
        ' typed Int16, nothing outside -32768 to 32767 ever reaches SetField from this setter.
        SetField(Me(dt760_086.D_NumModROColumn), Value, dt760_086.D_NumModROColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Like every property below, this repeats the D_NumModRO pattern with only the column changed.
    ''' The suffix after D_NumMod in the property name matches the suffix of the column property it
    ''' uses, which is the quickest way to spot a miswired accessor.
    ''' </summary>
    Public Property D_NumModRS() As Int16
      Get
        ' ColumnName is read on every call rather than cached, so if the column is renamed at run
        ' time the helper receives the new name from then on.
        Return GetFieldShort(Me(dt760_086.D_NumModRSColumn), dt760_086.D_NumModRSColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' The setter reads the current cell through the indexer before SetField runs. On a row
        ' that has been deleted, the DataRow indexer therefore throws
        ' DeletedRowInaccessibleException even though the call is a write.
        SetField(Me(dt760_086.D_NumModRSColumn), Value, dt760_086.D_NumModRSColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRZ() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModRZColumn), dt760_086.D_NumModRZColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModRZColumn), Value, dt760_086.D_NumModRZColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModFC() As Int16
      Get
        ' Arithmetic on these properties stays Int16. For example, row.D_NumModFC = row.D_NumModFC
        ' + 1S adds two Shorts. With the cell at 32766 it stores 32767. At 32767 the sum overflows
        ' and, with overflow checks on, throws OverflowException before the setter is reached.
        Return GetFieldShort(Me(dt760_086.D_NumModFCColumn), dt760_086.D_NumModFCColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModFCColumn), Value, dt760_086.D_NumModFCColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRX() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModRXColumn), dt760_086.D_NumModRXColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModRXColumn), Value, dt760_086.D_NumModRXColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModAC() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModACColumn), dt760_086.D_NumModACColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModACColumn), Value, dt760_086.D_NumModACColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModNF() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModNFColumn), dt760_086.D_NumModNFColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModNFColumn), Value, dt760_086.D_NumModNFColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModNR() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModNRColumn), dt760_086.D_NumModNRColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModNRColumn), Value, dt760_086.D_NumModNRColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModNX() As Int16
      Get
        ' The column's identity alone decides the cell. If dt760_086.D_NumModNXColumn returned a
        ' column belonging to another table, the DataRow indexer would throw ArgumentException
        ' before GetFieldShort is called.
        Return GetFieldShort(Me(dt760_086.D_NumModNXColumn), dt760_086.D_NumModNXColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModNXColumn), Value, dt760_086.D_NumModNXColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModNI() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModNIColumn), dt760_086.D_NumModNIColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModNIColumn), Value, dt760_086.D_NumModNIColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModMF() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModMFColumn), dt760_086.D_NumModMFColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModMFColumn), Value, dt760_086.D_NumModMFColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModMR() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModMRColumn), dt760_086.D_NumModMRColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModMRColumn), Value, dt760_086.D_NumModMRColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModMX() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModMXColumn), dt760_086.D_NumModMXColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModMXColumn), Value, dt760_086.D_NumModMXColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModCN() As Int16
      Get
        ' The getter returns an Int16 by value, so changing the returned number does not touch the
        ' row. Only assigning it back through the setter does.
        Return GetFieldShort(Me(dt760_086.D_NumModCNColumn), dt760_086.D_NumModCNColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModCNColumn), Value, dt760_086.D_NumModCNColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModCS() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModCSColumn), dt760_086.D_NumModCSColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModCSColumn), Value, dt760_086.D_NumModCSColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModNE() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModNEColumn), dt760_086.D_NumModNEColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModNEColumn), Value, dt760_086.D_NumModNEColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModME() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModMEColumn), dt760_086.D_NumModMEColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModMEColumn), Value, dt760_086.D_NumModMEColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModCC() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModCCColumn), dt760_086.D_NumModCCColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' Because the parameter is the value type Int16, the setter cannot receive a null.
        ' Assigning Nothing gives it 0, so SetField sees the same value as an explicit 0, and this
        ' property alone cannot tell the two apart.
        SetField(Me(dt760_086.D_NumModCCColumn), Value, dt760_086.D_NumModCCColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModCK() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModCKColumn), dt760_086.D_NumModCKColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModCKColumn), Value, dt760_086.D_NumModCKColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModNC() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModNCColumn), dt760_086.D_NumModNCColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModNCColumn), Value, dt760_086.D_NumModNCColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModMC() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModMCColumn), dt760_086.D_NumModMCColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModMCColumn), Value, dt760_086.D_NumModMCColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRA() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModRAColumn), dt760_086.D_NumModRAColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModRAColumn), Value, dt760_086.D_NumModRAColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRB() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModRBColumn), dt760_086.D_NumModRBColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModRBColumn), Value, dt760_086.D_NumModRBColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRH() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModRHColumn), dt760_086.D_NumModRHColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModRHColumn), Value, dt760_086.D_NumModRHColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRT() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModRTColumn), dt760_086.D_NumModRTColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModRTColumn), Value, dt760_086.D_NumModRTColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRL() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModRLColumn), dt760_086.D_NumModRLColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModRLColumn), Value, dt760_086.D_NumModRLColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModDI() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModDIColumn), dt760_086.D_NumModDIColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModDIColumn), Value, dt760_086.D_NumModDIColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModVO() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModVOColumn), dt760_086.D_NumModVOColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModVOColumn), Value, dt760_086.D_NumModVOColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModIS() As Int16
      Get
        Return GetFieldShort(Me(dt760_086.D_NumModISColumn), dt760_086.D_NumModISColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_086.D_NumModISColumn), Value, dt760_086.D_NumModISColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModIR() As Int16
      Get
        ' D_NumModIS and D_NumModIR differ only in their final letter, as do several pairs above
        ' such as RA and RB, or NR and NX. When one accessor is copied to make the next, a stale
        ' column reference slips in most easily in these near-identical pairs.
        Return GetFieldShort(Me(dt760_086.D_NumModIRColumn), dt760_086.D_NumModIRColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' Each accessor in this file touches only its own column's cell, and none reads the cell
        ' of another property. Writing here therefore changes nothing that the other twenty-nine
        ' getters read directly.
        SetField(Me(dt760_086.D_NumModIRColumn), Value, dt760_086.D_NumModIRColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
