' Extends the typed data set dsAnagrafica760 with a group of String properties on its _760_001Row
' row type, each reading and writing one column of the row's table. Every getter reads the cell
' through the DataRow indexer, using the DataColumn object exposed by Me.dt760_001, and hands that
' value plus the column's name to GetFieldString. Every setter hands the current cell value, the
' new value and the same name to SetField. The properties keep no state of their own beyond the
' row and its table reference, so the shown code imposes no order on their calls. Option Strict
' Off lets the Object values returned by the indexer pass into the helpers' parameters without
' explicit conversions.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits DataSetBase

    Partial Public Class _760_001Row
        Inherits DataRowBase

#Region "Legacy"
        ''' <summary>
        ''' S_OldSocNoOp is the only S_ property in this group. Like the rest, it is a pure
        ''' pass-through: any handling of DBNull, empty or long values is decided by the
        ''' GetFieldString and SetField helpers, not here.
        ''' </summary>
        Public Property S_OldSocNoOp() As String
            Get
                ' The cell is looked up by DataColumn object rather than by name string. So the
                ' DataRow indexer throws ArgumentException if that column does not belong to this
                ' row's table. Reading a row that has been deleted throws
                ' DeletedRowInaccessibleException before GetFieldString is reached.
                Return GetFieldString(Me(Me.dt760_001.S_OldSocNoOpColumn), Me.dt760_001.S_OldSocNoOpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The first argument is the cell's current value, read before any assignment
                ' happens. So the setter also fails on a deleted row before SetField runs. The
                ' column name travels separately because this call hands the helper cell values
                ' rather than the DataColumn itself.
                Me.SetField(Me(Me.dt760_001.S_OldSocNoOpColumn), Value, Me.dt760_001.S_OldSocNoOpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The M_OldN group (NF, NX, NR, NE, NC) and the M_Old groups after it share one pattern.
        ''' Each property points at the table member named after it with a Column suffix, so
        ''' renaming or removing that member on the table breaks compilation here rather than
        ''' failing at run time.
        ''' </summary>
        Public Property M_OldNF() As String
            Get
                ' No cast, null check or trimming happens in the getter. The String returned is
                ' exactly what GetFieldString produces for the raw cell value and column name.
                Return GetFieldString(Me(Me.dt760_001.M_OldNFColumn), Me.dt760_001.M_OldNFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.M_OldNFColumn), Value, Me.dt760_001.M_OldNFColumn.ColumnName)
            End Set
        End Property
        Public Property M_OldNX() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.M_OldNXColumn), Me.dt760_001.M_OldNXColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.M_OldNXColumn), Value, Me.dt760_001.M_OldNXColumn.ColumnName)
            End Set
        End Property
        Public Property M_OldNR() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.M_OldNRColumn), Me.dt760_001.M_OldNRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.M_OldNRColumn), Value, Me.dt760_001.M_OldNRColumn.ColumnName)
            End Set
        End Property
        Public Property M_OldNE() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.M_OldNEColumn), Me.dt760_001.M_OldNEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.M_OldNEColumn), Value, Me.dt760_001.M_OldNEColumn.ColumnName)
            End Set
        End Property
        Public Property M_OldNC() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.M_OldNCColumn), Me.dt760_001.M_OldNCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.M_OldNCColumn), Value, Me.dt760_001.M_OldNCColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each accessor evaluates Me.dt760_001 twice, once for the indexer and once for
        ''' ColumnName. When copying a block for a new column, change both references together.
        ''' Otherwise the value of one column would be passed along with another column's name.
        ''' </summary>
        Public Property M_OldMF() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.M_OldMFColumn), Me.dt760_001.M_OldMFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter reads Me(column) first and only then passes Value. If the new value
                ' equals the current one, SetField still receives both and decides whether
                ' anything changes.
                Me.SetField(Me(Me.dt760_001.M_OldMFColumn), Value, Me.dt760_001.M_OldMFColumn.ColumnName)
            End Set
        End Property
        Public Property M_OldMX() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.M_OldMXColumn), Me.dt760_001.M_OldMXColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.M_OldMXColumn), Value, Me.dt760_001.M_OldMXColumn.ColumnName)
            End Set
        End Property
        Public Property M_OldMR() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.M_OldMRColumn), Me.dt760_001.M_OldMRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.M_OldMRColumn), Value, Me.dt760_001.M_OldMRColumn.ColumnName)
            End Set
        End Property
        Public Property M_OldME() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.M_OldMEColumn), Me.dt760_001.M_OldMEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.M_OldMEColumn), Value, Me.dt760_001.M_OldMEColumn.ColumnName)
            End Set
        End Property
        Public Property M_OldMC() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.M_OldMCColumn), Me.dt760_001.M_OldMCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.M_OldMCColumn), Value, Me.dt760_001.M_OldMCColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' M_OldCC, M_OldCN, M_OldCK and M_OldCS follow the same shape. Assigning Nothing or an
        ''' empty string is forwarded unchanged to SetField, which decides how such input is stored.
        ''' </summary>
        Public Property M_OldCC() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.M_OldCCColumn), Me.dt760_001.M_OldCCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.M_OldCCColumn), Value, Me.dt760_001.M_OldCCColumn.ColumnName)
            End Set
        End Property
        Public Property M_OldCN() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.M_OldCNColumn), Me.dt760_001.M_OldCNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.M_OldCNColumn), Value, Me.dt760_001.M_OldCNColumn.ColumnName)
            End Set
        End Property
        Public Property M_OldCK() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.M_OldCKColumn), Me.dt760_001.M_OldCKColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.M_OldCKColumn), Value, Me.dt760_001.M_OldCKColumn.ColumnName)
            End Set
        End Property
        Public Property M_OldCS() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.M_OldCSColumn), Me.dt760_001.M_OldCSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.M_OldCSColumn), Value, Me.dt760_001.M_OldCSColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Adding a column to this group means adding the matching Column property on
        ''' _760_001DataTable first. Every accessor resolves bridator column through that table, not by a
        ''' string literal.
        ''' </summary>
        Public Property E_OldIE() As String
            Get
                ' The E_Old group starts here and uses the same column reference for reading and
                ' writing. A read after a write therefore returns whatever GetFieldString makes of
                ' the value SetField stored, which need not be the exact string assigned.
                Return GetFieldString(Me(Me.dt760_001.E_OldIEColumn), Me.dt760_001.E_OldIEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The column's own constraints, such as MaxLength or AllowDBNull, are enforced by
                ' the DataTable when the value is finally written. An invalid value surfaces as an
                ' exception from the store, not as a check in this property.
                Me.SetField(Me(Me.dt760_001.E_OldIEColumn), Value, Me.dt760_001.E_OldIEColumn.ColumnName)
            End Set
        End Property
        Public Property E_OldA() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.E_OldAColumn), Me.dt760_001.E_OldAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldAColumn), Value, Me.dt760_001.E_OldAColumn.ColumnName)
            End Set
        End Property
        Public Property E_OldB() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.E_OldBColumn), Me.dt760_001.E_OldBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldBColumn), Value, Me.dt760_001.E_OldBColumn.ColumnName)
            End Set
        End Property
        Public Property E_OldC() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.E_OldCColumn), Me.dt760_001.E_OldCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldCColumn), Value, Me.dt760_001.E_OldCColumn.ColumnName)
            End Set
        End Property
        Public Property E_OldD() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.E_OldDColumn), Me.dt760_001.E_OldDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldDColumn), Value, Me.dt760_001.E_OldDColumn.ColumnName)
            End Set
        End Property
        Public Property E_OldE() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.E_OldEColumn), Me.dt760_001.E_OldEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldEColumn), Value, Me.dt760_001.E_OldEColumn.ColumnName)
            End Set
        End Property
        Public Property E_OldF() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.E_OldFColumn), Me.dt760_001.E_OldFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldFColumn), Value, Me.dt760_001.E_OldFColumn.ColumnName)
            End Set
        End Property
        Public Property E_OldG() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.E_OldGColumn), Me.dt760_001.E_OldGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldGColumn), Value, Me.dt760_001.E_OldGColumn.ColumnName)
            End Set
        End Property
        Public Property E_OldH() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.E_OldHColumn), Me.dt760_001.E_OldHColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldHColumn), Value, Me.dt760_001.E_OldHColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The single-letter E_Old properties each touch a distinct column. Setting one never
        ''' changes another, so callers may fill them in any sequence.
        ''' </summary>
        Public Property E_OldI() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.E_OldIColumn), Me.dt760_001.E_OldIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldIColumn), Value, Me.dt760_001.E_OldIColumn.ColumnName)
            End Set
        End Property
        Public Property E_OldK() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.E_OldKColumn), Me.dt760_001.E_OldKColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldKColumn), Value, Me.dt760_001.E_OldKColumn.ColumnName)
            End Set
        End Property
        Public Property E_OldL() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.E_OldLColumn), Me.dt760_001.E_OldLColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldLColumn), Value, Me.dt760_001.E_OldLColumn.ColumnName)
            End Set
        End Property
        Public Property E_OldM() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.E_OldMColumn), Me.dt760_001.E_OldMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldMColumn), Value, Me.dt760_001.E_OldMColumn.ColumnName)
            End Set
        End Property
        Public Property E_OldN() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.E_OldNColumn), Me.dt760_001.E_OldNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldNColumn), Value, Me.dt760_001.E_OldNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' E_OldPN is the last accessor in the Legacy region. Every property here is declared as
        ''' String whatever DataType the underlying column has, leaving any conversion in either
        ''' direction to GetFieldString and SetField.
        ''' </summary>
        Public Property E_OldPN() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.E_OldPNColumn), Me.dt760_001.E_OldPNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.E_OldPNColumn), Value, Me.dt760_001.E_OldPNColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

End Class
