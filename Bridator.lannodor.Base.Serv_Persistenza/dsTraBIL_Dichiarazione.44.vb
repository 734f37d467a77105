' Exposes columns of the BIL_005 table as typed Long properties on its row class, adding to a
' partial dataset class. Each column gets two members. The first is a read/write property that
' reads through GetFieldlong with the Boolean flag set to False and writes through SetField. The
' second is a read-only overload that forwards a caller-supplied Boolean as that flag. Every
' member reaches its column through dtBIL_005, so that reference must be set before any property
' is touched, or the access throws a NullReferenceException.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_005Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Reads pass three things to GetFieldlong: the cell's current value from Me(column) as an
        ''' Object, the column's name and a flag. Here the flag is fixed at False, so FILLER65 and
        ''' FILLER65(False) make the same call and always return the same value.
        ''' </summary>
        Public Property FILLER65() As Long
            Get
                ' The column name is read from the column object itself rather than written as a
                ' literal, so it always matches the column actually being read.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER65Column), dtBIL_005.FILLER65Column.ColumnName, False)
            End Get
            Set
                ' Me(column) is evaluated before SetField runs, so SetField receives the cell's
                ' value as it stands before the write, followed by the new Long and the column
                ' name.
                Me.SetField(Me(Me.dtBIL_005.FILLER65Column), value, dtBIL_005.FILLER65Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic lets a property be overloaded by its parameter list, so this Boolean form
        ''' sits beside the parameterless one under the same name. It has no setter, so
        ''' FILLER65(True) = x does not compile and writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property FILLER65(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is handed to GetFieldlong unchanged, and GetFieldlong alone decides
                ' how it shapes the returned Long.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER65Column), dtBIL_005.FILLER65Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FILLER66 follows the same pair pattern as FILLER65, differing only in the column it
        ''' addresses.
        ''' </summary>
        Public Property FILLER66() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER66Column), dtBIL_005.FILLER66Column.ColumnName, False)
            End Get
            Set
                ' The setter writes to the FILLER66 column. Copying this block for a new column
                ' means changing the column reference in all three places, or the value and name
                ' would refer to different columns.
                Me.SetField(Me(Me.dtBIL_005.FILLER66Column), value, dtBIL_005.FILLER66Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FILLER66(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER66Column), dtBIL_005.FILLER66Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FILLER67 through FILLER75 repeat the read/write plus read-only overload pairing, each
        ''' bound to its own column of dtBIL_005.
        ''' </summary>
        Public Property FILLER67() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER67Column), dtBIL_005.FILLER67Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.FILLER67Column), value, dtBIL_005.FILLER67Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FILLER67(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER67Column), dtBIL_005.FILLER67Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' As with the other pairs, FILLER68 and FILLER68(False) produce identical GetFieldlong
        ''' calls.
        ''' </summary>
        Public Property FILLER68() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER68Column), dtBIL_005.FILLER68Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.FILLER68Column), value, dtBIL_005.FILLER68Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FILLER68(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER68Column), dtBIL_005.FILLER68Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FILLER69 keeps the read path and the write path on the same column object, so a value
        ''' set here is read back from the same cell.
        ''' </summary>
        Public Property FILLER69() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER69Column), dtBIL_005.FILLER69Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.FILLER69Column), value, dtBIL_005.FILLER69Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FILLER69(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER69Column), dtBIL_005.FILLER69Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FILLER70() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER70Column), dtBIL_005.FILLER70Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.FILLER70Column), value, dtBIL_005.FILLER70Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FILLER70(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER70Column), dtBIL_005.FILLER70Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FILLER71 reads and writes the cell by indexing the row with the column object, not with
        ''' a name or position.
        ''' </summary>
        Public Property FILLER71() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER71Column), dtBIL_005.FILLER71Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.FILLER71Column), value, dtBIL_005.FILLER71Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FILLER71(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER71Column), dtBIL_005.FILLER71Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FILLER72() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER72Column), dtBIL_005.FILLER72Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.FILLER72Column), value, dtBIL_005.FILLER72Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FILLER72(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER72Column), dtBIL_005.FILLER72Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FILLER73 uses the same getter and setter shape as the neighbouring FILLER properties.
        ''' </summary>
        Public Property FILLER73() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER73Column), dtBIL_005.FILLER73Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.FILLER73Column), value, dtBIL_005.FILLER73Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FILLER73(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER73Column), dtBIL_005.FILLER73Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FILLER74() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER74Column), dtBIL_005.FILLER74Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.FILLER74Column), value, dtBIL_005.FILLER74Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FILLER74(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER74Column), dtBIL_005.FILLER74Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FILLER75 is the last of the consecutive FILLER properties before the named totals.
        ''' </summary>
        Public Property FILLER75() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER75Column), dtBIL_005.FILLER75Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.FILLER75Column), value, dtBIL_005.FILLER75Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FILLER75(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER75Column), dtBIL_005.FILLER75Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ValAttTot is typed Long like the FILLER columns, so it holds whole numbers in the signed
        ''' 64-bit range and goes through the same GetFieldlong and SetField helpers.
        ''' </summary>
        Public Property ValAttTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.ValAttTotColumn), dtBIL_005.ValAttTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.ValAttTotColumn), value, dtBIL_005.ValAttTotColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other overloads, only the Boolean differs from the parameterless getter.
        ''' With False it returns the same result as ValAttTot.
        ''' </summary>
        Public ReadOnly Property ValAttTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.ValAttTotColumn), dtBIL_005.ValAttTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' OneriTot follows the same read/write pattern, bound to its own column.
        ''' </summary>
        Public Property OneriTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.OneriTotColumn), dtBIL_005.OneriTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.OneriTotColumn), value, dtBIL_005.OneriTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property OneriTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.OneriTotColumn), dtBIL_005.OneriTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AmmTot and AmmoTot are separate properties on separate columns, AmmTotColumn and
        ''' AmmoTotColumn, despite their similar names. Edits to one do not touch the other.
        ''' </summary>
        Public Property AmmTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.AmmTotColumn), dtBIL_005.AmmTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.AmmTotColumn), value, dtBIL_005.AmmTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AmmTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.AmmTotColumn), dtBIL_005.AmmTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AmmoTot reads and writes only AmmoTotColumn. Keep the column reference in its getter,
        ''' setter and overload in step with AmmTot's pattern but not with its column.
        ''' </summary>
        Public Property AmmoTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.AmmoTotColumn), dtBIL_005.AmmoTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.AmmoTotColumn), value, dtBIL_005.AmmoTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AmmoTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.AmmoTotColumn), dtBIL_005.AmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' RettiTot uses the same three-argument read and write calls as the other totals.
        ''' </summary>
        Public Property RettiTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.RettiTotColumn), dtBIL_005.RettiTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.RettiTotColumn), value, dtBIL_005.RettiTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RettiTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.RettiTotColumn), dtBIL_005.RettiTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FILLER78 follows the same pair pattern as the earlier FILLER columns, with a read/write
        ''' form and a read-only Boolean overload.
        ''' </summary>
        Public Property FILLER78() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER78Column), dtBIL_005.FILLER78Column.ColumnName, False)
            End Get
            Set
                ' The setter passes the cell's prior value, the new Long and the column name,
                ' matching every other setter in the class.
                Me.SetField(Me(Me.dtBIL_005.FILLER78Column), value, dtBIL_005.FILLER78Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As elsewhere, FILLER78(False) is equivalent to reading FILLER78, while FILLER78(True)
        ''' passes True to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property FILLER78(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.FILLER78Column), dtBIL_005.FILLER78Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
