' Gives typed Long access to the C3 and C4 columns of one row of the dtBIL_006 table, as the
' nested row class of this dataset. Each column gets a read/write property and a read-only
' overload taking bolNegative. Every getter calls GetFieldlong with three arguments: the cell
' fetched through the row's default indexer, that column's ColumnName, and a flag. Every setter
' hands SetField the same cell, the new value and the same name. No fields are declared here, so
' each call goes straight through to the row's stored value.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_006Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Reading this property gives the same result as VersamAziC3(False), because both paths
        ''' call GetFieldlong with the same column and a False flag. Writing a value stores it in
        ''' the same column that both getters read, so a set followed by either get sees the new
        ''' value.
        ''' </summary>
        Public Property VersamAziC3() As Long
            Get
                ' GetFieldlong is given both the column's cell object and its ColumnName, which
                ' lets it work with the raw value and still know which field it came from. The
                ' hard-coded False is the only thing that separates this getter from the overload
                ' below.
                Return GetFieldlong(Me(dtBIL_006.VersamAziC3Column), dtBIL_006.VersamAziC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField is given the current cell object along with the new Long, so any
                ' comparison or conversion it performs happens there rather than in this setter.
                ' The column name goes with it under the same convention as the getter.
                SetField(Me(dtBIL_006.VersamAziC3Column), value, dtBIL_006.VersamAziC3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The caller's bolNegative is forwarded unchanged to GetFieldlong, and this overload has
        ''' no setter, so writes always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property VersamAziC3(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object and bridator ColumnName must name the same column as in the
                ' parameterless getter, so that both overloads return the same field.
                Return GetFieldlong(Me(dtBIL_006.VersamAziC3Column), dtBIL_006.VersamAziC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This pair follows the same pattern as VersamAziC3: the getter passes False and the
        ''' setter calls SetField. The two calls must name the same column object, or a value that
        ''' was written would be read back from a different field.
        ''' </summary>
        Public Property PerdEsPreC3() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PerdEsPreC3Column), dtBIL_006.PerdEsPreC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.PerdEsPreC3Column), value, dtBIL_006.PerdEsPreC3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Calling PerdEsPreC3(False) is equivalent to reading PerdEsPreC3. Only a True argument
        ''' can give a different result, and that result is decided inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property PerdEsPreC3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PerdEsPreC3Column), dtBIL_006.PerdEsPreC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This property reads and writes the PerdEsCorC3 column. It is a different column from
        ''' PerdEsPreC3 even though the two names differ only in the middle.
        ''' </summary>
        Public Property PerdEsCorC3() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PerdEsCorC3Column), dtBIL_006.PerdEsCorC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.PerdEsCorC3Column), value, dtBIL_006.PerdEsCorC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdEsCorC3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PerdEsCorC3Column), dtBIL_006.PerdEsCorC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This pair reads and writes DividendiC3 through the same GetFieldlong and SetField pair
        ''' as the other C3 columns.
        ''' </summary>
        Public Property DividendiC3() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.DividendiC3Column), dtBIL_006.DividendiC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.DividendiC3Column), value, dtBIL_006.DividendiC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DividendiC3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.DividendiC3Column), dtBIL_006.DividendiC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' UtiPerdEsC3 has its own column. If a new column is added, it needs a matching getter,
        ''' setter and bolNegative overload, all three naming that same column.
        ''' </summary>
        Public Property UtiPerdEsC3() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.UtiPerdEsC3Column), dtBIL_006.UtiPerdEsC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.UtiPerdEsC3Column), value, dtBIL_006.UtiPerdEsC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtiPerdEsC3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.UtiPerdEsC3Column), dtBIL_006.UtiPerdEsC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This pair reads and writes DifferenzeC3 in the same way as the other C3 columns, with
        ''' False in the getter and the flag passed through in the overload.
        ''' </summary>
        Public Property DifferenzeC3() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.DifferenzeC3Column), dtBIL_006.DifferenzeC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.DifferenzeC3Column), value, dtBIL_006.DifferenzeC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DifferenzeC3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.DifferenzeC3Column), dtBIL_006.DifferenzeC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This pair reads and writes the AltriMoviC3 column under the same pattern.
        ''' </summary>
        Public Property AltriMoviC3() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AltriMoviC3Column), dtBIL_006.AltriMoviC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.AltriMoviC3Column), value, dtBIL_006.AltriMoviC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriMoviC3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AltriMoviC3Column), dtBIL_006.AltriMoviC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' SaldoChiuC3 is the last C3 column. Its value is read and written exactly as stored;
        ''' nothing in this class derives it from the other C3 properties.
        ''' </summary>
        Public Property SaldoChiuC3() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.SaldoChiuC3Column), dtBIL_006.SaldoChiuC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.SaldoChiuC3Column), value, dtBIL_006.SaldoChiuC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SaldoChiuC3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.SaldoChiuC3Column), dtBIL_006.SaldoChiuC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' SaldoIniC4 opens the C4 group. Most of its names mirror a C3 column, so VersamAziC4 and
        ''' VersamAziC3 are separate columns, and editing one pair leaves the other untouched.
        ''' </summary>
        Public Property SaldoIniC4() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.SaldoIniC4Column), dtBIL_006.SaldoIniC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.SaldoIniC4Column), value, dtBIL_006.SaldoIniC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SaldoIniC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.SaldoIniC4Column), dtBIL_006.SaldoIniC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AumCapSocC4 has no C3 counterpart in this class. It still uses the same getter, setter
        ''' and overload structure as the others.
        ''' </summary>
        Public Property AumCapSocC4() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AumCapSocC4Column), dtBIL_006.AumCapSocC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.AumCapSocC4Column), value, dtBIL_006.AumCapSocC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AumCapSocC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AumCapSocC4Column), dtBIL_006.AumCapSocC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This property reads and writes VersamAziC4, the C4 twin of VersamAziC3. Copying a C3
        ''' block to make a C4 one means changing the column in all four places, the indexer and
        ''' ColumnName in both the getter and the setter.
        ''' </summary>
        Public Property VersamAziC4() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.VersamAziC4Column), dtBIL_006.VersamAziC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.VersamAziC4Column), value, dtBIL_006.VersamAziC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VersamAziC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.VersamAziC4Column), dtBIL_006.VersamAziC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This pair reads and writes PerdEsPreC4 with the usual False flag in the getter.
        ''' </summary>
        Public Property PerdEsPreC4() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PerdEsPreC4Column), dtBIL_006.PerdEsPreC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.PerdEsPreC4Column), value, dtBIL_006.PerdEsPreC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdEsPreC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PerdEsPreC4Column), dtBIL_006.PerdEsPreC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This pair reads and writes PerdEsCorC4 under the same pattern.
        ''' </summary>
        Public Property PerdEsCorC4() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PerdEsCorC4Column), dtBIL_006.PerdEsCorC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.PerdEsCorC4Column), value, dtBIL_006.PerdEsCorC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdEsCorC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.PerdEsCorC4Column), dtBIL_006.PerdEsCorC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This pair reads and writes DividendiC4 through GetFieldlong and SetField.
        ''' </summary>
        Public Property DividendiC4() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.DividendiC4Column), dtBIL_006.DividendiC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.DividendiC4Column), value, dtBIL_006.DividendiC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DividendiC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.DividendiC4Column), dtBIL_006.DividendiC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This pair reads and writes UtiPerdEsC4 in the same way as the other C4 columns.
        ''' </summary>
        Public Property UtiPerdEsC4() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.UtiPerdEsC4Column), dtBIL_006.UtiPerdEsC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.UtiPerdEsC4Column), value, dtBIL_006.UtiPerdEsC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtiPerdEsC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.UtiPerdEsC4Column), dtBIL_006.UtiPerdEsC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This pair reads and writes DifferenzeC4 in the same way.
        ''' </summary>
        Public Property DifferenzeC4() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.DifferenzeC4Column), dtBIL_006.DifferenzeC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.DifferenzeC4Column), value, dtBIL_006.DifferenzeC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DifferenzeC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.DifferenzeC4Column), dtBIL_006.DifferenzeC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AltriMoviC4 is the last C4 column. Unlike the C3 group, no closing-balance column
        ''' follows it here.
        ''' </summary>
        Public Property AltriMoviC4() As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AltriMoviC4Column), dtBIL_006.AltriMoviC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_006.AltriMoviC4Column), value, dtBIL_006.AltriMoviC4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload forwards bolNegative for AltriMoviC4, so AltriMoviC4(False) returns the
        ''' same value as the parameterless getter.
        ''' </summary>
        Public ReadOnly Property AltriMoviC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_006.AltriMoviC4Column), dtBIL_006.AltriMoviC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
