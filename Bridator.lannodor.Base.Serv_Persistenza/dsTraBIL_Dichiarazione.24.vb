' Typed accessors for one row of the dtBIL_005 table, exposing each of its columns as a Long.
' Every column gets two members of the same name: a read/write property whose getter calls
' GetField with False and whose setter calls SetField, and a read-only overload that forwards a
' caller-supplied Boolean to GetField instead. Each call hands over the cell's current value, read
' through the row indexer, together with the column's ColumnName, so conversion and null handling
' are left entirely to GetField and SetField. The accessors keep no state of their own beyond the
' row's cells, and can be called in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read/write access to the CostoBII2 cell. Reading it makes the same call as
        ''' CostoBII2(False), so the plain form and the False form always return the same value.
        ''' </summary>
        Public Property CostoBII2() As Long
            Get
                ' Me(column) yields the cell's current value as Object, which can be DBNull.Value
                ' for an unset cell; turning that into a Long is left to GetField, called here
                ' with the third argument fixed at False.
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.CostoBII2Column), dtBIL_005.CostoBII2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes go through SetField with the column name. Each accessor names bridator
                ' column twice, once to index the row and once by ColumnName. When copying a
                ' block for a new field, change both references, or the value and the name
                ' will point at different columns.
                Me.SetField(Of Long)(Me(dtBIL_005.CostoBII2Column), value, dtBIL_005.CostoBII2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload shares bridator name with the read/write property and differs only by the
        ''' Boolean parameter. It has no setter, so assignments always resolve to the
        ''' parameterless property. The flag is passed through unchanged, leaving bridator effect
        ''' entirely to GetField.
        ''' </summary>
        Public ReadOnly Property CostoBII2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.CostoBII2Column), dtBIL_005.CostoBII2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Depreciation amount for the same item as CostoBII2. It has bridator own column, and no
        ''' relation to the cost is enforced here.
        ''' </summary>
        Public Property FAmmoBII2() As Long
            Get
                ' Reads go through GetField on every access rather than a cached copy, so a value
                ' written through FAmmoBII2 or directly through the row indexer is seen on the
                ' next read.
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FAmmoBII2Column), dtBIL_005.FAmmoBII2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell's current value, read through the indexer, not the
                ' DataColumn itself, followed by the new value and the name. It therefore sees the
                ' old and new values side by side.
                Me.SetField(Of Long)(Me(dtBIL_005.FAmmoBII2Column), value, dtBIL_005.FAmmoBII2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for FAmmoBII2. Example: row.FAmmoBII2 and row.FAmmoBII2(False) take
        ''' the identical GetField path, and only row.FAmmoBII2(True) changes what is passed.
        ''' </summary>
        Public ReadOnly Property FAmmoBII2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FAmmoBII2Column), dtBIL_005.FAmmoBII2Column.ColumnName, _
                                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FSvalBII2 completes the Costo, FAmmo and FSval trio for item BII2. The same three-column
        ''' pattern repeats for BII3 and BII4 below.
        ''' </summary>
        Public Property FSvalBII2() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FSvalBII2Column), dtBIL_005.FSvalBII2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Example: row.FSvalBII2 = 250 passes the cell's prior value, 250 and the
                ' FSvalBII2 column's name to SetField. Reading row.FSvalBII2 afterwards goes back
                ' through GetField.
                Me.SetField(Of Long)(Me(dtBIL_005.FSvalBII2Column), value, dtBIL_005.FSvalBII2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FSvalBII2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FSvalBII2Column), dtBIL_005.FSvalBII2Column.ColumnName, _
                                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The BII3 accessors mirror the BII2 ones column for column. Only the dtBIL_005 column
        ''' references change, and each getter and setter must name the same column in both places.
        ''' </summary>
        Public Property CostoBII3() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.CostoBII3Column), dtBIL_005.CostoBII3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.CostoBII3Column), value, dtBIL_005.CostoBII3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostoBII3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.CostoBII3Column), dtBIL_005.CostoBII3Column.ColumnName, _
                                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FAmmoBII3 stands on its own column. Nothing here ties it to CostoBII3 or FSvalBII3, so
        ''' writing one never changes the others.
        ''' </summary>
        Public Property FAmmoBII3() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FAmmoBII3Column), dtBIL_005.FAmmoBII3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.FAmmoBII3Column), value, dtBIL_005.FAmmoBII3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FAmmoBII3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FAmmoBII3Column), dtBIL_005.FAmmoBII3Column.ColumnName, _
                                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Completes the BII3 trio. Like its siblings, the plain getter hard-codes False as
        ''' GetField's third argument.
        ''' </summary>
        Public Property FSvalBII3() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FSvalBII3Column), dtBIL_005.FSvalBII3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.FSvalBII3Column), value, dtBIL_005.FSvalBII3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FSvalBII3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FSvalBII3Column), dtBIL_005.FSvalBII3Column.ColumnName, _
                                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of the BII4 trio. It follows the same pattern as BII2 and BII3: one cell per
        ''' property and no cross-column logic.
        ''' </summary>
        Public Property CostoBII4() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.CostoBII4Column), dtBIL_005.CostoBII4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.CostoBII4Column), value, dtBIL_005.CostoBII4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostoBII4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.CostoBII4Column), dtBIL_005.CostoBII4Column.ColumnName, _
                                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FAmmoBII4 is read and written independently of CostoBII4. Any rule relating the two has
        ''' to be applied by the caller.
        ''' </summary>
        Public Property FAmmoBII4() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FAmmoBII4Column), dtBIL_005.FAmmoBII4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.FAmmoBII4Column), value, dtBIL_005.FAmmoBII4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FAmmoBII4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FAmmoBII4Column), dtBIL_005.FAmmoBII4Column.ColumnName, _
                                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last of the BII4 trio. The read-only overload below differs only in passing bolNegative
        ''' through to GetField.
        ''' </summary>
        Public Property FSvalBII4() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FSvalBII4Column), dtBIL_005.FSvalBII4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.FSvalBII4Column), value, dtBIL_005.FSvalBII4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FSvalBII4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FSvalBII4Column), dtBIL_005.FSvalBII4Column.ColumnName, _
                                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' For item BII5 this class declares only CostoBII5 and FSvalBII5, with no FAmmo accessor.
        ''' Code that walks items 2 to 5 expecting three accessors each must treat item 5
        ''' separately.
        ''' </summary>
        Public Property CostoBII5() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.CostoBII5Column), dtBIL_005.CostoBII5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.CostoBII5Column), value, dtBIL_005.CostoBII5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostoBII5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.CostoBII5Column), dtBIL_005.CostoBII5Column.ColumnName, _
                                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FSvalBII5 follows the same pattern as the other FSval accessors. It reads and writes
        ''' only its own cell.
        ''' </summary>
        Public Property FSvalBII5() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FSvalBII5Column), dtBIL_005.FSvalBII5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.FSvalBII5Column), value, dtBIL_005.FSvalBII5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FSvalBII5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FSvalBII5Column), dtBIL_005.FSvalBII5Column.ColumnName, _
                                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BIIITot is a stored column like the others. Nothing here sums the item columns into it,
        ''' so assigning CostoBII2 or any other item value leaves BIIITot unchanged until a caller
        ''' writes it.
        ''' </summary>
        Public Property BIIITot() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.BIIITotColumn), dtBIL_005.BIIITotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' No check against the item columns is made in this setter. The value goes
                ' straight to SetField.
                Me.SetField(Of Long)(Me(dtBIL_005.BIIITotColumn), value, dtBIL_005.BIIITotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for the total, forwarding the caller's Boolean to GetField just as
        ''' the item overloads do.
        ''' </summary>
        Public ReadOnly Property BIIITot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.BIIITotColumn), dtBIL_005.BIIITotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BTot is another independently stored total. Reading it never recomputes it from BIIITot
        ''' or any item column.
        ''' </summary>
        Public Property BTot() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.BTotColumn), dtBIL_005.BTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing BTot leaves BIIITot and the item columns untouched, so keeping these
                ' totals in agreement is up to the code that sets them.
                Me.SetField(Of Long)(Me(dtBIL_005.BTotColumn), value, dtBIL_005.BTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.BTotColumn), dtBIL_005.BTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CTot is a stored value with the same accessor pair. Nothing in this class relates it to
        ''' BTot.
        ''' </summary>
        Public Property CTot() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.CTotColumn), dtBIL_005.CTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.CTotColumn), value, dtBIL_005.CTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.CTotColumn), dtBIL_005.CTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotAttivo is likewise independent of BTot and CTot in this class. Keeping it consistent
        ''' with them is up to whoever sets these columns.
        ''' </summary>
        Public Property TotAttivo() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.TotAttivoColumn), dtBIL_005.TotAttivoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Like every setter here, this one passes the current cell value first and the new
                ' value second. Swapping those two arguments when copying a block would still
                ' compile under Option Strict Off.
                Me.SetField(Of Long)(Me(dtBIL_005.TotAttivoColumn), value, dtBIL_005.TotAttivoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAttivo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.TotAttivoColumn), dtBIL_005.TotAttivoColumn.ColumnName, _
                                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FILLER04 follows the same Long accessor pair. Nothing in this class reads or writes it
        ''' besides its own accessors.
        ''' </summary>
        Public Property FILLER04() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FILLER04Column), dtBIL_005.FILLER04Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.FILLER04Column), value, dtBIL_005.FILLER04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative unchanged. The overload cannot be assigned, so row.FILLER04(True) =
        ''' x does not compile.
        ''' </summary>
        Public ReadOnly Property FILLER04(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FILLER04Column), dtBIL_005.FILLER04Column.ColumnName, _
                                     bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long accessor pair as FILLER04, bound to bridator own column.
        ''' </summary>
        Public Property FILLER05() As Long
            Get
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FILLER05Column), dtBIL_005.FILLER05Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dtBIL_005.FILLER05Column), value, dtBIL_005.FILLER05Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER05(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every overload in this class, the Boolean reaches GetField unchanged and is
                ' never inspected here. Its effect on the returned Long depends only on GetField.
                Return Me.GetField( _
                            Of Long)(Me(dtBIL_005.FILLER05Column), dtBIL_005.FILLER05Column.ColumnName, _
                                     bolNegative)
            End Get
        End Property
    End Class

End Class
