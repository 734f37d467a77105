' Adds one strongly typed property per column to the row class of table 760_088 inside
' dsAnagrafica760: two String columns, two Short columns limited to 0, 1 or 2, and a run of Short
' StatoMessaggi columns. Every getter takes the raw cell through the DataRow indexer, using a
' column object from the dt760_088 field, and passes it with the column name to a DataRowBase
' helper, GetFieldString or GetFieldShort, which produces the typed result. Every setter passes
' the current cell value, the new value and the column name to DataRowBase.SetField, so how values
' are stored is decided there. Only the PresTardiva and PresTardiva_Irap setters filter input; a
' rejected value opens a message box and leaves the cell unchanged.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits DataSetBase

#Region "Istanze delle tabelle innestate"

#Region "Classe tabella:760_088"

    Partial Public Class _760_088Row
        Inherits DataRowBase

        'dichiaro l'istanza di tabella associata


#Region "Proprieta'"

#Region "Property per la colonna:FromPCH4"
        ''' <summary>
        ''' Every accessor in this row looks up bridator column through dt760_088. That field must refer
        ''' to the table that owns this row before any property is read or written.
        ''' </summary>
        Public Property FromPCH4() As String
            Get
                ' The getter does no conversion itself: the DataRow indexer returns DBNull.Value
                ' for an empty cell, and GetFieldString decides what String comes back in that
                ' case.
                Return Me.GetFieldString(Me(Me.dt760_088.FromPCH4Column), Me.dt760_088.FromPCH4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives the cell's current value first, then the new value, then the
                ' column name, so the base class has both old and new content when it writes.
                Me.SetField(Me(Me.dt760_088.FromPCH4Column), value, Me.dt760_088.FromPCH4Column.ColumnName)
            End Set
        End Property
#End Region



#Region "Property per la colonna:Art13Bis"
        ''' <summary>
        ''' Like FromPCH4, this string column is stored as given, with no check on bridator content or
        ''' length in the setter.
        ''' </summary>
        Public Property Art13Bis() As String
            Get
                ' The column object is fetched from dt760_088 twice, once to index the row and
                ' once for its name, so both arguments always describe the same column.
                Return Me.GetFieldString(Me(Me.dt760_088.Art13BisColumn), Me.dt760_088.Art13BisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.Art13BisColumn), value, Me.dt760_088.Art13BisColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Property per la colonna:PresTardiva"
        ''' <summary>
        ''' The getter returns whatever Short the cell holds, even a value outside 0 to 2 written by
        ''' code that bypasses this setter; only writes through this property are filtered.
        ''' </summary>
        Public Property PresTardiva() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.PresTardivaColumn), Me.dt760_088.PresTardivaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on the text of the value: 1 becomes "1", which is
                ' found in "0|1|2", so it is stored; 5 gives "5" and -1 gives "-1", and neither is
                ' found. A two-digit value such as 12 gives "12", which is also absent because the
                ' digits in the literal are always separated by a bar, so exactly 0, 1 and 2 pass.
                If "0|1|2".Contains(value.ToString()) Then
                    ' The value reaches SetField only after the filter passes, so a rejected value
                    ' never touches the row.
                    Me.SetField(Me(Me.dt760_088.PresTardivaColumn), value, Me.dt760_088.PresTardivaColumn.ColumnName)
                Else
                    ' A rejected value shows a modal Microsoft.VisualBasic MsgBox, and the setter
                    ' then returns normally. Nothing is thrown, the cell keeps its previous value,
                    ' and the caller gets no signal that the write was skipped. Code running
                    ' without a user interface still reaches this dialog.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PresTardiva della tabella 760_088", value.ToString()))
                End If

            End Set
        End Property
#End Region


#Region "Property per la colonna:PresTardiva_Irap"
        Public Property PresTardiva_Irap() As Short
            Get
                ' Reads share the GetFieldShort path used by PresTardiva, but on a different
                ' column, so the two values are independent.
                Return Me.GetFieldShort(Me(Me.dt760_088.PresTardiva_IrapColumn), Me.dt760_088.PresTardiva_IrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This filter repeats the literal from PresTardiva instead of sharing it, so
                ' changing the accepted set means editing both setters.
                If "0|1|2".Contains(value.ToString()) Then
                    Me.SetField(Me(Me.dt760_088.PresTardiva_IrapColumn), value, Me.dt760_088.PresTardiva_IrapColumn.ColumnName)
                Else
                    ' The message names PresTardiva_Irap, so the user can tell which of the two
                    ' filtered columns rejected the value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PresTardiva_Irap della tabella 760_088", value.ToString()))
                End If

            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiCNM"
        ''' <summary>
        ''' The StatoMessaggi properties from here on accept any Short without a range check, unlike
        ''' the two late-filing columns. Each one reads and writes bridator own column through the same
        ''' GetFieldShort and SetField pair.
        ''' </summary>
        Public Property StatoMessaggiCNM() As Short
            Get
                ' No default for an empty cell is chosen here; that choice belongs to
                ' GetFieldShort, the same as for every other Short column in this row.
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiCNMColumn), Me.dt760_088.StatoMessaggiCNMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Any Short, including negative values, reaches SetField unfiltered and without a
                ' dialog.
                Me.SetField(Me(Me.dt760_088.StatoMessaggiCNMColumn), value, Me.dt760_088.StatoMessaggiCNMColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiAC"
        Public Property StatoMessaggiAC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiACColumn), Me.dt760_088.StatoMessaggiACColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' An Integer above 32767 assigned to this or any other Short property either fails
                ' to compile under Option Strict On or throws OverflowException during conversion,
                ' before the setter body runs.
                Me.SetField(Me(Me.dt760_088.StatoMessaggiACColumn), value, Me.dt760_088.StatoMessaggiACColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiACC"
        ''' <summary>
        ''' StatoMessaggiACC and StatoMessaggiAC are separate columns. Each accessor must keep its
        ''' own Column reference, because pointing one at the other's column would silently read and
        ''' write the wrong state.
        ''' </summary>
        Public Property StatoMessaggiACC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiACCColumn), Me.dt760_088.StatoMessaggiACCColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiACCColumn), value, Me.dt760_088.StatoMessaggiACCColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiANA"
        Public Property StatoMessaggiANA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiANAColumn), Me.dt760_088.StatoMessaggiANAColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The setter writes to the same column the getter reads, so a value assigned here
                ' is what the next read passes to GetFieldShort.
                Me.SetField(Me(Me.dt760_088.StatoMessaggiANAColumn), value, Me.dt760_088.StatoMessaggiANAColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiCE"
        Public Property StatoMessaggiCE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiCEColumn), Me.dt760_088.StatoMessaggiCEColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiCEColumn), value, Me.dt760_088.StatoMessaggiCEColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiCOMP"
        Public Property StatoMessaggiCOMP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiCOMPColumn), Me.dt760_088.StatoMessaggiCOMPColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiCOMPColumn), value, Me.dt760_088.StatoMessaggiCOMPColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiDI"
        Public Property StatoMessaggiDI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiDIColumn), Me.dt760_088.StatoMessaggiDIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiDIColumn), value, Me.dt760_088.StatoMessaggiDIColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiDIRCAM"
        ''' <summary>
        ''' A new StatoMessaggi column is added the same way: a Column property on dt760_088, then a
        ''' property here that pairs that column with GetFieldShort for reads and SetField for
        ''' writes.
        ''' </summary>
        Public Property StatoMessaggiDIRCAM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiDIRCAMColumn), Me.dt760_088.StatoMessaggiDIRCAMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiDIRCAMColumn), value, Me.dt760_088.StatoMessaggiDIRCAMColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiFC"
        Public Property StatoMessaggiFC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiFCColumn), Me.dt760_088.StatoMessaggiFCColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiFCColumn), value, Me.dt760_088.StatoMessaggiFCColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiGC"
        Public Property StatoMessaggiGC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiGCColumn), Me.dt760_088.StatoMessaggiGCColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The new value is passed as a Short, and the column name travels with it so
                ' SetField can identify the column without looking it up again.
                Me.SetField(Me(Me.dt760_088.StatoMessaggiGCColumn), value, Me.dt760_088.StatoMessaggiGCColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiGN"
        Public Property StatoMessaggiGN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiGNColumn), Me.dt760_088.StatoMessaggiGNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiGNColumn), value, Me.dt760_088.StatoMessaggiGNColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiIC"
        Public Property StatoMessaggiIC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiICColumn), Me.dt760_088.StatoMessaggiICColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiICColumn), value, Me.dt760_088.StatoMessaggiICColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiIE"
        Public Property StatoMessaggiIE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiIEColumn), Me.dt760_088.StatoMessaggiIEColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' As with the other StatoMessaggi properties, the indexer read of the current
                ' value runs before SetField, so on a detached or deleted row the failure comes
                ' from the indexer, not from the base helper.
                Me.SetField(Me(Me.dt760_088.StatoMessaggiIEColumn), value, Me.dt760_088.StatoMessaggiIEColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiIK"
        Public Property StatoMessaggiIK() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiIKColumn), Me.dt760_088.StatoMessaggiIKColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiIKColumn), value, Me.dt760_088.StatoMessaggiIKColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiIMP"
        Public Property StatoMessaggiIMP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiIMPColumn), Me.dt760_088.StatoMessaggiIMPColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiIMPColumn), value, Me.dt760_088.StatoMessaggiIMPColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiNI"
        Public Property StatoMessaggiNI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiNIColumn), Me.dt760_088.StatoMessaggiNIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Reading and writing go through the typed column object rather than a string key,
                ' so renaming the column in the table changes only the name passed as the last
                ' argument.
                Me.SetField(Me(Me.dt760_088.StatoMessaggiNIColumn), value, Me.dt760_088.StatoMessaggiNIColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiOP"
        Public Property StatoMessaggiOP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiOPColumn), Me.dt760_088.StatoMessaggiOPColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiOPColumn), value, Me.dt760_088.StatoMessaggiOPColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiPN"
        Public Property StatoMessaggiPN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiPNColumn), Me.dt760_088.StatoMessaggiPNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiPNColumn), value, Me.dt760_088.StatoMessaggiPNColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiRA"
        Public Property StatoMessaggiRA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRAColumn), Me.dt760_088.StatoMessaggiRAColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' StatoMessaggiRA through StatoMessaggiRF differ only in the column they use; the
                ' read and write path is the same for each.
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRAColumn), value, Me.dt760_088.StatoMessaggiRAColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiRB"
        Public Property StatoMessaggiRB() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRBColumn), Me.dt760_088.StatoMessaggiRBColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRBColumn), value, Me.dt760_088.StatoMessaggiRBColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiRC"
        Public Property StatoMessaggiRC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRCColumn), Me.dt760_088.StatoMessaggiRCColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRCColumn), value, Me.dt760_088.StatoMessaggiRCColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiRD"
        Public Property StatoMessaggiRD() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRDColumn), Me.dt760_088.StatoMessaggiRDColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' No check ties this column to the others: each StatoMessaggi value can be set on
                ' its own, in any order.
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRDColumn), value, Me.dt760_088.StatoMessaggiRDColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiRE"
        Public Property StatoMessaggiRE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiREColumn), Me.dt760_088.StatoMessaggiREColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.StatoMessaggiREColumn), value, Me.dt760_088.StatoMessaggiREColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Property per la colonna:StatoMessaggiRF"
        Public Property StatoMessaggiRF() As Short
            Get
                ' StatoMessaggiRF is the last column in the row. Like the other StatoMessaggi
                ' columns, it has no validation and no dialog, so batch code writing it never
                ' stops to wait for user input.
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRFColumn), Me.dt760_088.StatoMessaggiRFColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The setter returns as soon as SetField does; any failure raised there propagates
                ' to the caller unchanged.
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRFColumn), value, Me.dt760_088.StatoMessaggiRFColumn.ColumnName)
            End Set
        End Property
#End Region


#End Region

    End Class

#End Region

#End Region

End Class
