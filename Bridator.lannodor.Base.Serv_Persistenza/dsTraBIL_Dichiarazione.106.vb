' Typed accessors for one row of the BIL_006 table: each Long column gets a read/write property
' and a read-only overload that takes a bolNegative flag. Reads go through the inherited
' GetFieldlong helper, which receives the cell from Me(column), the column's name and the flag.
' Writes go through the inherited SetField(Of Long), which receives the cell, the new value and
' the name. No property reads or writes any column but its own, so related figures are not kept in
' step here. Option Strict Off lets implicit narrowing and late binding compile, so a type
' mismatch against Long appears only at run time.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each column is exposed twice under one name. VB resolves the form by its argument list:
        ''' PegniD12 reaches this read/write property, and PegniD12(True) reaches the read-only
        ''' overload below.
        ''' </summary>
        Public Property PegniD12 As Long
            Get
                ' Each call passes the column twice: once through Me(...) for the cell and once as
                ' bridator ColumnName. Both must name the same column. A copied property that updates
                ' only one of them reads one field while reporting another's name.
                Return GetFieldlong(Me(dtBIL_006.PegniD12Column), dtBIL_006.PegniD12Column.ColumnName, False)
            End Get
            Set
                ' Me(column) on a DataRow yields the cell's current content as Object, and an
                ' empty cell arrives as DBNull.Value rather than Nothing. SetField therefore sees
                ' the old cell, the new value and the column name together. Whatever it does with
                ' the old cell happens in the base class, not here.
                SetField(Of Long)(Me(dtBIL_006.PegniD12Column), value, dtBIL_006.PegniD12Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' There is no setter on this form, so the flag affects reads only. Stored values are
        ''' written solely through the parameterless property.
        ''' </summary>
        Public ReadOnly Property PegniD12(bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged. The plain getter above hard-codes False, so
                ' PegniD12 and PegniD12(False) always return the same result.
                Return GetFieldlong(Me(dtBIL_006.PegniD12Column), dtBIL_006.PegniD12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Follows the same getter/setter/overload shape as PegniD12. Only the column object
        ''' differs, and it must be the same object in all three calls of the property.
        ''' </summary>
        Public Property PrivilegiD12 As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PrivilegiD12Column), dtBIL_006.PrivilegiD12Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(dtBIL_006.PrivilegiD12Column), value, dtBIL_006.PrivilegiD12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PrivilegiD12(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PrivilegiD12Column), dtBIL_006.PrivilegiD12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotGaraD12 is a stored column, not a computed one. For example, setting PegniD12 from
        ''' 100 to 150 leaves TotGaraD12 unchanged until a caller assigns it as well.
        ''' </summary>
        Public Property TotGaraD12 As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.TotGaraD12Column), dtBIL_006.TotGaraD12Column.ColumnName, False)
            End Get
            Set
                ' The value is written as given, with no check against PegniD12, PrivilegiD12 or
                ' NoGaraD12. A total that disagrees with its parts is accepted here.
                SetField(Of Long)(Me(dtBIL_006.TotGaraD12Column), value, dtBIL_006.TotGaraD12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotGaraD12(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.TotGaraD12Column), dtBIL_006.TotGaraD12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This is another independent Long column of the D12 group. Reading it never touches the
        ''' TotGaraD12 cell, and writing it leaves that cell as it was.
        ''' </summary>
        Public Property NoGaraD12 As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.NoGaraD12Column), dtBIL_006.NoGaraD12Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(dtBIL_006.NoGaraD12Column), value, dtBIL_006.NoGaraD12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NoGaraD12(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.NoGaraD12Column), dtBIL_006.NoGaraD12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The D13 group starts here and repeats the D12 columns with IpotecheD13 added. Each
        ''' property pair again binds to exactly one column of dtBIL_006.
        ''' </summary>
        Public Property IpotecheD13 As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.IpotecheD13Column), dtBIL_006.IpotecheD13Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(dtBIL_006.IpotecheD13Column), value, dtBIL_006.IpotecheD13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IpotecheD13(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.IpotecheD13Column), dtBIL_006.IpotecheD13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' If this pair is copied to add a column, all four references to PegniD13Column must be
        ''' changed together. Otherwise the overload reads a different cell from its sibling
        ''' property.
        ''' </summary>
        Public Property PegniD13 As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PegniD13Column), dtBIL_006.PegniD13Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(dtBIL_006.PegniD13Column), value, dtBIL_006.PegniD13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PegniD13(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PegniD13Column), dtBIL_006.PegniD13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PrivilegiD13 As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PrivilegiD13Column), dtBIL_006.PrivilegiD13Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(dtBIL_006.PrivilegiD13Column), value, dtBIL_006.PrivilegiD13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PrivilegiD13(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PrivilegiD13Column), dtBIL_006.PrivilegiD13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotGaraD13 is stored, like TotGaraD12. Changes to IpotecheD13, PegniD13 or PrivilegiD13
        ''' do not flow into it.
        ''' </summary>
        Public Property TotGaraD13 As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.TotGaraD13Column), dtBIL_006.TotGaraD13Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(dtBIL_006.TotGaraD13Column), value, dtBIL_006.TotGaraD13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotGaraD13(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.TotGaraD13Column), dtBIL_006.TotGaraD13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NoGaraD13 As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.NoGaraD13Column), dtBIL_006.NoGaraD13Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(dtBIL_006.NoGaraD13Column), value, dtBIL_006.NoGaraD13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NoGaraD13(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.NoGaraD13Column), dtBIL_006.NoGaraD13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The D14 group has the same five columns as D13, and the rules above hold for it
        ''' unchanged.
        ''' </summary>
        Public Property IpotecheD14 As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.IpotecheD14Column), dtBIL_006.IpotecheD14Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(dtBIL_006.IpotecheD14Column), value, dtBIL_006.IpotecheD14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IpotecheD14(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.IpotecheD14Column), dtBIL_006.IpotecheD14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PegniD14 As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PegniD14Column), dtBIL_006.PegniD14Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(dtBIL_006.PegniD14Column), value, dtBIL_006.PegniD14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PegniD14(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PegniD14Column), dtBIL_006.PegniD14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PrivilegiD14 As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PrivilegiD14Column), dtBIL_006.PrivilegiD14Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(dtBIL_006.PrivilegiD14Column), value, dtBIL_006.PrivilegiD14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PrivilegiD14(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PrivilegiD14Column), dtBIL_006.PrivilegiD14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotGaraD14 As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.TotGaraD14Column), dtBIL_006.TotGaraD14Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(dtBIL_006.TotGaraD14Column), value, dtBIL_006.TotGaraD14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotGaraD14(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.TotGaraD14Column), dtBIL_006.TotGaraD14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NoGaraD14 closes the D14 group. The setter writes only this column, so nothing in the
        ''' group is recalculated when it changes.
        ''' </summary>
        Public Property NoGaraD14 As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.NoGaraD14Column), dtBIL_006.NoGaraD14Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(dtBIL_006.NoGaraD14Column), value, dtBIL_006.NoGaraD14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NoGaraD14(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.NoGaraD14Column), dtBIL_006.NoGaraD14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' These unsuffixed properties bind to their own columns, IpotecheDColumn, PegniDColumn and
        ''' PrivilegiDColumn. They are not derived from the D12 to D14 properties: nothing here sums
        ''' those groups into these cells.
        ''' </summary>
        Public Property IpotecheD As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.IpotecheDColumn), dtBIL_006.IpotecheDColumn.ColumnName, False)
            End Get
            Set
                ' For example, with IpotecheD12 = 10, IpotecheD13 = 20 and IpotecheD14 = 30,
                ' IpotecheD keeps whatever was last assigned to it, not 60.
                SetField(Of Long)(Me(dtBIL_006.IpotecheDColumn), value, dtBIL_006.IpotecheDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IpotecheD(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.IpotecheDColumn), dtBIL_006.IpotecheDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PegniD As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PegniDColumn), dtBIL_006.PegniDColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(dtBIL_006.PegniDColumn), value, dtBIL_006.PegniDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PegniD(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PegniDColumn), dtBIL_006.PegniDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PrivilegiD follows the same pattern as the other properties. Its setter and both getters
        ''' must all pass PrivilegiDColumn.
        ''' </summary>
        Public Property PrivilegiD As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PrivilegiDColumn), dtBIL_006.PrivilegiDColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(dtBIL_006.PrivilegiDColumn), value, dtBIL_006.PrivilegiDColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last overload of the row class. Like the others, it adds no logic beyond
        ''' passing the caller's flag to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property PrivilegiD(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PrivilegiDColumn), dtBIL_006.PrivilegiDColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
