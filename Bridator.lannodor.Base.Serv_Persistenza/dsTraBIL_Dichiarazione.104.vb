' Adds typed Long accessors for the amount columns of rows in the dtBIL_006 table of the
' dsTraBIL_Dichiarazione dataset. Each column gets a read-write property and a ReadOnly overload
' of the same name that takes a Boolean. Reads pass the row's current cell object, taken through
' the row indexer with the column object, to GetFieldlong along with the column name. Writes pass
' that same cell object, the new value and the column name to SetField(Of Long). Column objects
' come from dtBIL_006, and no property reads or writes any column but its own.
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_006Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Each amount column has a pair of properties under one name. This parameterless one
        ''' is the only one with a setter. Bridator getter always passes False as the third argument
        ''' of GetFieldlong, so it returns the same as the indexed overload called with False.
        ''' </summary>
        Public Overloads Property PrivilegiD6 As Long
            Get
                ' The first argument is the raw cell object returned by the row indexer, not a
                ' converted number, so turning it into a Long, including for a cell that was never
                ' set, is left to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD6Column), Me.dtBIL_006.PrivilegiD6Column.ColumnName, False)
            End Get
            Set
                ' The property assigns nothing to the row itself; SetField receives the current
                ' cell object, the new Long and the column name, and does the write, so any
                ' handling of an unchanged value happens there.
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PrivilegiD6Column), value, Me.dtBIL_006.PrivilegiD6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Because the name matches the read-write property, Overloads is needed, and the Boolean
        ''' parameter is what tells the two apart; in Visual Basic a caller writes
        ''' row.PrivilegiD6(True) for this one and row.PrivilegiD6 for the other.
        ''' </summary>
        Public ReadOnly Overloads Property PrivilegiD6(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged, and this is the only difference from the
                ' parameterless getter, so any change to how the flag is used belongs in
                ' GetFieldlong, not in these properties.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD6Column), Me.dtBIL_006.PrivilegiD6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotGaraD6 has no link to PrivilegiD6 or NoGaraD6 in this class, so a caller that wants a
        ''' total kept in step must compute it and assign it.
        ''' </summary>
        Public Overloads Property TotGaraD6 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD6Column), Me.dtBIL_006.TotGaraD6Column.ColumnName, False)
            End Get
            Set
                ' The column name is read from the DataColumn object rather than written as a
                ' literal, so renaming the column in the table definition keeps this call correct;
                ' for example, row.TotGaraD6 = 1500 passes the old cell object, 1500 and that
                ' name.
                Me.SetField(Of Long)(Me(Me.dtBIL_006.TotGaraD6Column), value, Me.dtBIL_006.TotGaraD6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reading row.TotGaraD6(False) gives the same result as the parameterless getter, because
        ''' both send the same three arguments.
        ''' </summary>
        Public ReadOnly Overloads Property TotGaraD6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD6Column), Me.dtBIL_006.TotGaraD6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other amounts, NoGaraD6 goes through dtBIL_006 on every get and set, so the
        ''' table reference must be in place before any property is read.
        ''' </summary>
        Public Overloads Property NoGaraD6 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD6Column), Me.dtBIL_006.NoGaraD6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.NoGaraD6Column), value, Me.dtBIL_006.NoGaraD6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Overloads Property NoGaraD6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD6Column), Me.dtBIL_006.NoGaraD6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Sections D7 and D8 each carry five columns in the same order: Ipoteche, Pegni,
        ''' Privilegi, TotGara, NoGara. Every pair repeats the D6 pattern, so a new column needs
        ''' both the read-write property and bridator ReadOnly overload with the Boolean parameter.
        ''' </summary>
        Public Overloads Property IpotecheD7 As Long
            Get
                ' In this class D6 has three columns, while D7 is the first section with all five,
                ' beginning with Ipoteche and Pegni.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD7Column), Me.dtBIL_006.IpotecheD7Column.ColumnName, False)
            End Get
            Set
                ' Each setter reads the cell through the indexer before the write, so the current
                ' value reaches SetField even though only the new value is stored.
                Me.SetField(Of Long)(Me(Me.dtBIL_006.IpotecheD7Column), value, Me.dtBIL_006.IpotecheD7Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Callers that need the Boolean variant must use this overload, since it has no setter;
        ''' assigning through it will not compile.
        ''' </summary>
        Public ReadOnly Overloads Property IpotecheD7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD7Column), Me.dtBIL_006.IpotecheD7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PegniD7 is a separate column from PegniD8 and PegniD9; the section suffix selects the
        ''' column object, so a copy-and-paste edit must change the suffix in all three places in
        ''' each accessor.
        ''' </summary>
        Public Overloads Property PegniD7 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD7Column), Me.dtBIL_006.PegniD7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PegniD7Column), value, Me.dtBIL_006.PegniD7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Overloads Property PegniD7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD7Column), Me.dtBIL_006.PegniD7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PrivilegiD7 follows the D6 Privilegi pair exactly, with only the column object changed.
        ''' </summary>
        Public Overloads Property PrivilegiD7 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD7Column), Me.dtBIL_006.PrivilegiD7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PrivilegiD7Column), value, Me.dtBIL_006.PrivilegiD7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Overloads Property PrivilegiD7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD7Column), Me.dtBIL_006.PrivilegiD7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotGaraD7 is stored in bridator own column and is read and written like any other amount
        ''' here. Setting IpotecheD7, PegniD7 or PrivilegiD7 through these properties does not
        ''' touch it.
        ''' </summary>
        Public Overloads Property TotGaraD7 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD7Column), Me.dtBIL_006.TotGaraD7Column.ColumnName, False)
            End Get
            Set
                ' The new total is stored as given; no sum of the other D7 columns is computed or
                ' checked here.
                Me.SetField(Of Long)(Me(Me.dtBIL_006.TotGaraD7Column), value, Me.dtBIL_006.TotGaraD7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Overloads Property TotGaraD7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD7Column), Me.dtBIL_006.TotGaraD7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NoGaraD7 closes section D7, and the next property starts D8 with the same order of
        ''' columns.
        ''' </summary>
        Public Overloads Property NoGaraD7 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD7Column), Me.dtBIL_006.NoGaraD7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.NoGaraD7Column), value, Me.dtBIL_006.NoGaraD7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Overloads Property NoGaraD7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD7Column), Me.dtBIL_006.NoGaraD7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' D8 repeats the five-column order of D7, so accessors in the same position differ only in
        ''' the column they name.
        ''' </summary>
        Public Overloads Property IpotecheD8 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD8Column), Me.dtBIL_006.IpotecheD8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.IpotecheD8Column), value, Me.dtBIL_006.IpotecheD8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Overloads Property IpotecheD8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD8Column), Me.dtBIL_006.IpotecheD8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PegniD8 reads and writes only its own column; a mismatched column object here would
        ''' silently move data between sections, since every column has the same Long type.
        ''' </summary>
        Public Overloads Property PegniD8 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD8Column), Me.dtBIL_006.PegniD8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PegniD8Column), value, Me.dtBIL_006.PegniD8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Overloads Property PegniD8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD8Column), Me.dtBIL_006.PegniD8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Both accessors of the pair must point at the same column object, otherwise the
        ''' parameterless and Boolean reads would disagree.
        ''' </summary>
        Public Overloads Property PrivilegiD8 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD8Column), Me.dtBIL_006.PrivilegiD8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PrivilegiD8Column), value, Me.dtBIL_006.PrivilegiD8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Overloads Property PrivilegiD8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD8Column), Me.dtBIL_006.PrivilegiD8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotGaraD8, like TotGaraD7, is held in its own column and is not recalculated when the
        ''' other D8 amounts change.
        ''' </summary>
        Public Overloads Property TotGaraD8 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD8Column), Me.dtBIL_006.TotGaraD8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.TotGaraD8Column), value, Me.dtBIL_006.TotGaraD8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Overloads Property TotGaraD8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD8Column), Me.dtBIL_006.TotGaraD8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NoGaraD8 is the last D8 column, and its pair is built exactly like NoGaraD7.
        ''' </summary>
        Public Overloads Property NoGaraD8 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD8Column), Me.dtBIL_006.NoGaraD8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.NoGaraD8Column), value, Me.dtBIL_006.NoGaraD8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Overloads Property NoGaraD8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD8Column), Me.dtBIL_006.NoGaraD8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Section D9 follows the same pair pattern and column order. Bridator properties reach
        ''' GetFieldlong and SetField the same way as the earlier sections, so the same rules on
        ''' column references and on whole-number Long values apply.
        ''' </summary>
        Public Overloads Property IpotecheD9 As Long
            Get
                ' In this class, D9 ends at TotGaraD9, so it exposes four of the five columns that
                ' D7 and D8 carry.
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD9Column), Me.dtBIL_006.IpotecheD9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.IpotecheD9Column), value, Me.dtBIL_006.IpotecheD9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Overloads Property IpotecheD9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD9Column), Me.dtBIL_006.IpotecheD9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PegniD9 keeps the same argument order as every other getter: cell object, column name,
        ''' flag.
        ''' </summary>
        Public Overloads Property PegniD9 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD9Column), Me.dtBIL_006.PegniD9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PegniD9Column), value, Me.dtBIL_006.PegniD9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Overloads Property PegniD9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD9Column), Me.dtBIL_006.PegniD9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PrivilegiD9 stores whatever Long is assigned, with no range check in this property.
        ''' </summary>
        Public Overloads Property PrivilegiD9 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD9Column), Me.dtBIL_006.PrivilegiD9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PrivilegiD9Column), value, Me.dtBIL_006.PrivilegiD9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Overloads Property PrivilegiD9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD9Column), Me.dtBIL_006.PrivilegiD9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotGaraD9 is the last read-write amount in the row class.
        ''' </summary>
        Public Overloads Property TotGaraD9 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD9Column), Me.dtBIL_006.TotGaraD9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.TotGaraD9Column), value, Me.dtBIL_006.TotGaraD9Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This ReadOnly overload is the last member; any further column pair added to this row
        ''' class follows the same two-property form.
        ''' </summary>
        Public ReadOnly Overloads Property TotGaraD9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD9Column), Me.dtBIL_006.TotGaraD9Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
