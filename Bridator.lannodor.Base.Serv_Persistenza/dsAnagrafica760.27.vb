' Exposes each column of one typed data-row as a strongly typed property, so callers read and
' write status codes and text fields by name instead of indexing the row. Every getter resolves
' its DataColumn through dt760_088 and reads the cell with the row's own indexer. It then hands
' the value and the column name to GetFieldShort or GetFieldString. Every setter does the same
' lookup and delegates the write to SetField. No property touches another property's column, so
' the properties share no state beyond the row itself and need no call order. Option Strict Off
' lets late-bound and narrowing conversions compile here, so type mismatches added later surface
' only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The status properties from here through StatoMessaggiVO are typed Short, so a caller's
        ''' value must fit between -32768 and 32767. If the calling code also has Option Strict Off,
        ''' assigning an Integer such as 40000 compiles but raises an OverflowException during the
        ''' conversion, before this setter ever runs.
        ''' </summary>
        Public Property StatoMessaggiRG() As Short
            Get
                ' Me(column) uses the DataRow indexer that takes a DataColumn, and that indexer
                ' throws an ArgumentException if the column belongs to a different table. So
                ' dt760_088 must be the table that owns this row. The helper receives the raw cell
                ' value, which may be DBNull, together with the column name. How DBNull turns into
                ' a Short is decided inside GetFieldShort, not here.
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRGColumn), Me.dt760_088.StatoMessaggiRGColumn.ColumnName)
            End Get
            Set
                ' The current cell value is read first and passed along with the new value and the
                ' column name. The actual write therefore happens inside SetField, not through the
                ' indexer on this line. The property itself neither validates nor converts the
                ' value.
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRGColumn), value, Me.dt760_088.StatoMessaggiRGColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRH() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRHColumn), Me.dt760_088.StatoMessaggiRHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRHColumn), value, Me.dt760_088.StatoMessaggiRHColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRIColumn), Me.dt760_088.StatoMessaggiRIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRIColumn), value, Me.dt760_088.StatoMessaggiRIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RI2, like RO2 and RV2 further down, maps to bridator own column. Writing it leaves RI
        ''' unchanged, and the reverse.
        ''' </summary>
        Public Property StatoMessaggiRI2() As Short
            Get
                ' In every accessor here, all three column references must name the same column.
                ' If only this getter were pointed at StatoMessaggiRIColumn, the property would
                ' read RI while still writing RI2, and a value just assigned would not come back.
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRI2Column), Me.dt760_088.StatoMessaggiRI2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRI2Column), value, Me.dt760_088.StatoMessaggiRI2Column.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRJ() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRJColumn), Me.dt760_088.StatoMessaggiRJColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRJColumn), value, Me.dt760_088.StatoMessaggiRJColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRK() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRKColumn), Me.dt760_088.StatoMessaggiRKColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRKColumn), value, Me.dt760_088.StatoMessaggiRKColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRL() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRLColumn), Me.dt760_088.StatoMessaggiRLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRLColumn), value, Me.dt760_088.StatoMessaggiRLColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRMColumn), Me.dt760_088.StatoMessaggiRMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRMColumn), value, Me.dt760_088.StatoMessaggiRMColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRNColumn), Me.dt760_088.StatoMessaggiRNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRNColumn), value, Me.dt760_088.StatoMessaggiRNColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRO() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiROColumn), Me.dt760_088.StatoMessaggiROColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiROColumn), value, Me.dt760_088.StatoMessaggiROColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRO2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRO2Column), Me.dt760_088.StatoMessaggiRO2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRO2Column), value, Me.dt760_088.StatoMessaggiRO2Column.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRQ() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRQColumn), Me.dt760_088.StatoMessaggiRQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRQColumn), value, Me.dt760_088.StatoMessaggiRQColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRS() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRSColumn), Me.dt760_088.StatoMessaggiRSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRSColumn), value, Me.dt760_088.StatoMessaggiRSColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRT() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRTColumn), Me.dt760_088.StatoMessaggiRTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRTColumn), value, Me.dt760_088.StatoMessaggiRTColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRU() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRUColumn), Me.dt760_088.StatoMessaggiRUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRUColumn), value, Me.dt760_088.StatoMessaggiRUColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRV() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRVColumn), Me.dt760_088.StatoMessaggiRVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRVColumn), value, Me.dt760_088.StatoMessaggiRVColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRV2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRV2Column), Me.dt760_088.StatoMessaggiRV2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRV2Column), value, Me.dt760_088.StatoMessaggiRV2Column.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRW() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRWColumn), Me.dt760_088.StatoMessaggiRWColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRWColumn), value, Me.dt760_088.StatoMessaggiRWColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRX() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRXColumn), Me.dt760_088.StatoMessaggiRXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRXColumn), value, Me.dt760_088.StatoMessaggiRXColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRZ() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRZColumn), Me.dt760_088.StatoMessaggiRZColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRZColumn), value, Me.dt760_088.StatoMessaggiRZColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiSOCNOOP() As Short
            Get
                ' The name handed to the helpers is read from
                ' StatoMessaggiSOCNOOPColumn.ColumnName and not written as a literal. Renaming the
                ' property therefore leaves the stored column, and whatever the helpers do with
                ' its name, unchanged.
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiSOCNOOPColumn), Me.dt760_088.StatoMessaggiSOCNOOPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiSOCNOOPColumn), value, Me.dt760_088.StatoMessaggiSOCNOOPColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiTN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiTNColumn), Me.dt760_088.StatoMessaggiTNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiTNColumn), value, Me.dt760_088.StatoMessaggiTNColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiTR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiTRColumn), Me.dt760_088.StatoMessaggiTRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiTRColumn), value, Me.dt760_088.StatoMessaggiTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiVO() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiVOColumn), Me.dt760_088.StatoMessaggiVOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiVOColumn), value, Me.dt760_088.StatoMessaggiVOColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the date of the last fee-amount change, kept as text. Nothing here parses or
        ''' checks bridator format, so whatever string the caller assigns is what gets stored.
        ''' </summary>
        Public Property DatVarImpCaFi() As String
            Get
                ' This property and the three text properties below it use GetFieldString rather
                ' than GetFieldShort. Their handling of an unset cell therefore follows the string
                ' helper, not the Short helper used by the status properties above.
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarImpCaFiColumn), Me.dt760_088.DatVarImpCaFiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.DatVarImpCaFiColumn), value, Me.dt760_088.DatVarImpCaFiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The time is stored in its own column, apart from DatVarImpCaFi. Neither setter touches
        ''' the other column, so code that records a change must assign both properties to keep date
        ''' and time together. Like the date, this value is passed through as text with no format
        ''' check.
        ''' </summary>
        Public Property OraVarImpCaFi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarImpCaFiColumn), Me.dt760_088.OraVarImpCaFiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.OraVarImpCaFiColumn), value, Me.dt760_088.OraVarImpCaFiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Yes and No are held in two separate columns, and each setter writes only its own.
        ''' Nothing here stops both from holding a value at once, or both from being empty, so any
        ''' rule that exactly one is marked must be enforced by the code that assigns them.
        ''' </summary>
        Public Property ChkLst_ImpCaFiYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ImpCaFiYesColumn), Me.dt760_088.ChkLst_ImpCaFiYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_ImpCaFiYesColumn), value, Me.dt760_088.ChkLst_ImpCaFiYesColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The assigned string goes to SetField exactly as given, with no trimming or change of
        ''' case. A later comparison against a fixed marker text will only match if every writer
        ''' uses the identical spelling.
        ''' </summary>
        Public Property ChkLst_ImpCaFiNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ImpCaFiNoColumn), Me.dt760_088.ChkLst_ImpCaFiNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_ImpCaFiNoColumn), value, Me.dt760_088.ChkLst_ImpCaFiNoColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
