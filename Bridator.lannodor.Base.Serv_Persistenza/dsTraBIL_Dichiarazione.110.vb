' Exposes seventeen Long columns of the _BIL_006 row as typed properties that read and write
' through helpers of the DataRowBase parent rather than through the bare DataRow indexer. Each
' column gets a read/write property and a read-only overload of the same name taking a Boolean
' flag. Both getters pass the current cell value and the column's name to GetFieldlong, while the
' setter passes the current value, the new value and the name to SetField(Of Long). Column objects
' are fetched from dtBIL_006 on every access, so all members depend on that member being set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_006Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' All 17 columns are wrapped the same way: a parameterless read/write property plus a
        ''' read-only overload taking bolNegative. Visual Basic tells the two apart by their
        ''' parameter lists, so callers write ElimDiv01 or ElimDiv01(True).
        ''' </summary>
        Public Property ElimDiv01() As Long
            Get
                ' The raw cell is read with the DataRow indexer keyed by the column object and
                ' handed to GetFieldlong with the column name and False. How a DBNull or non-Long
                ' cell becomes a Long is decided inside GetFieldlong, not here.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.ElimDiv01Column), Me.dtBIL_006.ElimDiv01Column.ColumnName, False)
            End Get
            Set
                ' The first argument is the cell's current value, not the column, followed by the
                ' new value and the column name. An Integer assigned to this property is widened
                ' to Long before the setter runs.
                Me.SetField(Of Long)(Me(Me.dtBIL_006.ElimDiv01Column), value, Me.dtBIL_006.ElimDiv01Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reading ElimDiv01 gives exactly what ElimDiv01(False) gives, because the parameterless
        ''' getter hard-codes False. Only a True flag can make the two differ, and what changes then
        ''' is up to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ElimDiv01(ByVal bolNegative As Boolean) As Long
            Get
                ' There is no flagged setter, so values for this column are written only through
                ' the parameterless property above.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.ElimDiv01Column), Me.dtBIL_006.ElimDiv01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ElimDiv02() As Long
            Get
                ' Every member names its column twice, once to fetch the cell and once for
                ' ColumnName. Both must refer to the same column, or the helper would receive one
                ' column's value under another column's name.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.ElimDiv02Column), Me.dtBIL_006.ElimDiv02Column.ColumnName, False)
            End Get
            Set
                ' The name comes from the column object rather than from a string literal, so
                ' renaming the column in the table schema keeps this call consistent without edits
                ' here.
                Me.SetField(Of Long)(Me(Me.dtBIL_006.ElimDiv02Column), value, Me.dtBIL_006.ElimDiv02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ElimDiv02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.ElimDiv02Column), Me.dtBIL_006.ElimDiv02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ElimCess01() As Long
            Get
                ' The property applies no range or sign check of its own. Whatever Long it
                ' receives goes straight to SetField, and whatever GetFieldlong returns comes
                ' straight back.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.ElimCess01Column), Me.dtBIL_006.ElimCess01Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.ElimCess01Column), value, Me.dtBIL_006.ElimCess01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ElimCess01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.ElimCess01Column), Me.dtBIL_006.ElimCess01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ElimCess02() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.ElimCess02Column), Me.dtBIL_006.ElimCess02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.ElimCess02Column), value, Me.dtBIL_006.ElimCess02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ElimCess02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.ElimCess02Column), Me.dtBIL_006.ElimCess02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreVar01() As Long
            Get
                ' With Option Strict Off, late binding and implicit narrowing compile. A mismatch
                ' between GetFieldlong's return type and Long would therefore surface at run time
                ' rather than at build time.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AltreVar01Column), Me.dtBIL_006.AltreVar01Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.AltreVar01Column), value, Me.dtBIL_006.AltreVar01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreVar01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AltreVar01Column), Me.dtBIL_006.AltreVar01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreVar02() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AltreVar02Column), Me.dtBIL_006.AltreVar02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.AltreVar02Column), value, Me.dtBIL_006.AltreVar02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreVar02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AltreVar02Column), Me.dtBIL_006.AltreVar02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ArrEuro01() As Long
            Get
                ' The column is looked up again through dtBIL_006 on each call rather than cached.
                ' The property therefore uses whatever column object that member holds at the
                ' moment of the call.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.ArrEuro01Column), Me.dtBIL_006.ArrEuro01Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.ArrEuro01Column), value, Me.dtBIL_006.ArrEuro01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ArrEuro01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.ArrEuro01Column), Me.dtBIL_006.ArrEuro01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ArrEuro02() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.ArrEuro02Column), Me.dtBIL_006.ArrEuro02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.ArrEuro02Column), value, Me.dtBIL_006.ArrEuro02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ArrEuro02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.ArrEuro02Column), Me.dtBIL_006.ArrEuro02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PatrNetto01() As Long
            Get
                ' To add a column to this row, add a matching Column member on dtBIL_006 and copy
                ' both members here. The 01 and 02 columns are separate cells, so writing one
                ' never touches its partner.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PatrNetto01Column), Me.dtBIL_006.PatrNetto01Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PatrNetto01Column), value, Me.dtBIL_006.PatrNetto01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PatrNetto01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PatrNetto01Column), Me.dtBIL_006.PatrNetto01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PatrNetto02() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PatrNetto02Column), Me.dtBIL_006.PatrNetto02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PatrNetto02Column), value, Me.dtBIL_006.PatrNetto02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PatrNetto02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PatrNetto02Column), Me.dtBIL_006.PatrNetto02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BilConsolidato01() As Long
            Get
                ' For example, after BilConsolidato01 = 500, both BilConsolidato01 and
                ' BilConsolidato01(False) return the same number, because each calls GetFieldlong
                ' with identical arguments.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.BilConsolidato01Column), Me.dtBIL_006.BilConsolidato01Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.BilConsolidato01Column), value, Me.dtBIL_006.BilConsolidato01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BilConsolidato01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.BilConsolidato01Column), Me.dtBIL_006.BilConsolidato01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BilConsolidato02() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.BilConsolidato02Column), Me.dtBIL_006.BilConsolidato02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.BilConsolidato02Column), value, Me.dtBIL_006.BilConsolidato02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BilConsolidato02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.BilConsolidato02Column), Me.dtBIL_006.BilConsolidato02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SaldoIniC1() As Long
            Get
                ' The remaining five columns carry a C1 suffix and have no 01/02 partner, but
                ' their getter, setter and flagged overload are wired exactly like the pairs
                ' above.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoIniC1Column), Me.dtBIL_006.SaldoIniC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.SaldoIniC1Column), value, Me.dtBIL_006.SaldoIniC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SaldoIniC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.SaldoIniC1Column), Me.dtBIL_006.SaldoIniC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AumCapSocC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AumCapSocC1Column), Me.dtBIL_006.AumCapSocC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.AumCapSocC1Column), value, Me.dtBIL_006.AumCapSocC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AumCapSocC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AumCapSocC1Column), Me.dtBIL_006.AumCapSocC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VersamAziC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VersamAziC1Column), Me.dtBIL_006.VersamAziC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.VersamAziC1Column), value, Me.dtBIL_006.VersamAziC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VersamAziC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.VersamAziC1Column), Me.dtBIL_006.VersamAziC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdEsPreC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsPreC1Column), Me.dtBIL_006.PerdEsPreC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PerdEsPreC1Column), value, Me.dtBIL_006.PerdEsPreC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdEsPreC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsPreC1Column), Me.dtBIL_006.PerdEsPreC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdEsCorC1() As Long
            Get
                ' This is the last column of the row. Its flagged overload below differs from this
                ' getter only in forwarding the caller's bolNegative instead of False.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsCorC1Column), Me.dtBIL_006.PerdEsCorC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PerdEsCorC1Column), value, Me.dtBIL_006.PerdEsCorC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdEsCorC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PerdEsCorC1Column), Me.dtBIL_006.PerdEsCorC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
