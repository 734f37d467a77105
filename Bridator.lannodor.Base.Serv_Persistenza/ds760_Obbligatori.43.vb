' Adds typed Long accessors to the nested row class _760_029Row, each bound to one column of the
' table reached through dt760_029. Most columns get a pair of properties. One is a read/write
' property whose getter calls GetFieldlong with False and whose setter passes the new value to
' SetField. The other is a read-only overload that takes bolNegative and forwards it unchanged to
' the same helper. Reads and writes share one path: the raw cell comes from the row's default
' indexer by column object, and that column's name travels with it. No state is kept here beyond
' the row itself, so the properties can be called in any order.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    
    Partial Public Class _760_029Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Read-only view of the N5 column. bolNegative goes straight to GetFieldlong, so any
        ''' handling of that flag lives in the helper and not here. Because Option Strict is Off, a
        ''' caller may pass a number and Visual Basic converts it: N5(1) sends True and N5(0) sends
        ''' False.
        ''' </summary>
        Public Overloads ReadOnly Property N5(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) reads the raw cell by its DataColumn object, and the same column
                ' supplies ColumnName. The value and the name therefore always come from one
                ' column.
                Return Me.GetFieldlong(Me(Me.dt760_029.N5Column), Me.dt760_029.N5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The parameterless form is the one used for assignment. Reading it gives the same result
        ''' as calling N5ReddNetto(False), since both getters pass False to GetFieldlong.
        ''' </summary>
        Public Overloads Property N5ReddNetto As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N5ReddNettoColumn), Me.dt760_029.N5ReddNettoColumn.ColumnName, False)
            End Get
            Set
                ' value is already a Long, so SetField receives it without conversion. The column
                ' name is passed with it exactly as in the getters, which keeps reads and writes
                ' keyed to the same column.
                Me.SetField(Me(Me.dt760_029.N5ReddNettoColumn), value, Me.dt760_029.N5ReddNettoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overload resolution picks this form only when an argument is supplied, as in
        ''' N5ReddNetto(True). It has no setter, so a statement such as N5ReddNetto(True) = 5 does
        ''' not compile.
        ''' </summary>
        Public Overloads ReadOnly Property N5ReddNetto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N5ReddNettoColumn), Me.dt760_029.N5ReddNettoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N5_RH uses the same getter and setter pattern as the properties above. When adding a
        ''' column, copy a full pair and change every column reference in both halves. A mismatched
        ''' column in one half would read one cell and write another.
        ''' </summary>
        Public Overloads Property N5_RH As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N5_RHColumn), Me.dt760_029.N5_RHColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N5_RHColumn), value, Me.dt760_029.N5_RHColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N5_RH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N5_RHColumn), Me.dt760_029.N5_RHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N5AltriRedd follows the pair pattern. A caller that needs the flagged reading must use
        ''' the overload that follows, because this getter fixes bolNegative to False.
        ''' </summary>
        Public Overloads Property N5AltriRedd As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N5AltriReddColumn), Me.dt760_029.N5AltriReddColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N5AltriReddColumn), value, Me.dt760_029.N5AltriReddColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N5AltriRedd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N5AltriReddColumn), Me.dt760_029.N5AltriReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N5RimbOneri As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N5RimbOneriColumn), Me.dt760_029.N5RimbOneriColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N5RimbOneriColumn), value, Me.dt760_029.N5RimbOneriColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards the caller's flag unchanged. This overload and the parameterless N5RimbOneri
        ''' getter differ only in that one argument.
        ''' </summary>
        Public Overloads ReadOnly Property N5RimbOneri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N5RimbOneriColumn), Me.dt760_029.N5RimbOneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N6DaRH14 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRH14Column), Me.dt760_029.N6DaRH14Column.ColumnName, False)
            End Get
            Set
                ' Like every setter in this class, this one writes through SetField. Any checking
                ' or tracking that happens on assignment is done inside that helper, not by this
                ' property.
                Me.SetField(Me(Me.dt760_029.N6DaRH14Column), value, Me.dt760_029.N6DaRH14Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N6DaRH14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRH14Column), Me.dt760_029.N6DaRH14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N6DaRH9 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRH9Column), Me.dt760_029.N6DaRH9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N6DaRH9Column), value, Me.dt760_029.N6DaRH9Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N6DaRH9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRH9Column), Me.dt760_029.N6DaRH9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N6DaRF58 and N6DaRF63 are separate columns with identical accessors. Keep their column
        ''' references distinct when editing, because a copy slip would make both properties read
        ''' and write the same cell.
        ''' </summary>
        Public Overloads Property N6DaRF58 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRF58Column), Me.dt760_029.N6DaRF58Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N6DaRF58Column), value, Me.dt760_029.N6DaRF58Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N6DaRF58(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRF58Column), Me.dt760_029.N6DaRF58Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N6DaRF63 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRF63Column), Me.dt760_029.N6DaRF63Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N6DaRF63Column), value, Me.dt760_029.N6DaRF63Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N6DaRF63(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRF63Column), Me.dt760_029.N6DaRF63Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N6DaRS As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRSColumn), Me.dt760_029.N6DaRSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N6DaRSColumn), value, Me.dt760_029.N6DaRSColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N6DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRSColumn), Me.dt760_029.N6DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The _RS and _RF suffixes name two different columns, N6DaRS113c16_RSColumn and
        ''' N6DaRS113c16_RFColumn. Each property reads and writes only through its own column
        ''' object.
        ''' </summary>
        Public Overloads Property N6DaRS113c16_RS As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRS113c16_RSColumn), Me.dt760_029.N6DaRS113c16_RSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N6DaRS113c16_RSColumn), value, Me.dt760_029.N6DaRS113c16_RSColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N6DaRS113c16_RS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRS113c16_RSColumn), Me.dt760_029.N6DaRS113c16_RSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N6DaRS113c16_RF As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRS113c16_RFColumn), Me.dt760_029.N6DaRS113c16_RFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N6DaRS113c16_RFColumn), value, Me.dt760_029.N6DaRS113c16_RFColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N6DaRS113c16_RF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRS113c16_RFColumn), Me.dt760_029.N6DaRS113c16_RFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N6DaRS174 is independent of N6DaRS above it. Setting one leaves the other's cell
        ''' untouched, since each setter passes only its own column to SetField.
        ''' </summary>
        Public Overloads Property N6DaRS174 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRS174Column), Me.dt760_029.N6DaRS174Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N6DaRS174Column), value, Me.dt760_029.N6DaRS174Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N6DaRS174(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaRS174Column), Me.dt760_029.N6DaRS174Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N6DiCui is stored in its own column. Nothing in these accessors ties its value to any
        ''' other column's value, so any relation between them must be kept by callers.
        ''' </summary>
        Public Overloads Property N6DiCui As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DiCuiColumn), Me.dt760_029.N6DiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N6DiCuiColumn), value, Me.dt760_029.N6DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N6DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DiCuiColumn), Me.dt760_029.N6DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N6Redd As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6ReddColumn), Me.dt760_029.N6ReddColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N6ReddColumn), value, Me.dt760_029.N6ReddColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N6Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6ReddColumn), Me.dt760_029.N6ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N6ACE As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6ACEColumn), Me.dt760_029.N6ACEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N6ACEColumn), value, Me.dt760_029.N6ACEColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N6ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6ACEColumn), Me.dt760_029.N6ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N6 is a column of its own, distinct from the N6-prefixed columns around it. Its
        ''' accessors touch only N6Column.
        ''' </summary>
        Public Overloads Property N6 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6Column), Me.dt760_029.N6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N6Column), value, Me.dt760_029.N6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As elsewhere in this class, N6(True) and N6(False) read the same cell and differ only in
        ''' the flag handed to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property N6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6Column), Me.dt760_029.N6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N6DaImposte As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaImposteColumn), Me.dt760_029.N6DaImposteColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N6DaImposteColumn), value, Me.dt760_029.N6DaImposteColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N6DaImposte(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6DaImposteColumn), Me.dt760_029.N6DaImposteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N6StartUp is the last pair in this row class and has the same shape as the rest. Its
        ''' getter is fixed to False, and its setter delegates to SetField with the column's name.
        ''' </summary>
        Public Overloads Property N6StartUp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N6StartUpColumn), Me.dt760_029.N6StartUpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N6StartUpColumn), value, Me.dt760_029.N6StartUpColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N6StartUp(ByVal bolNegative As Boolean) As Long
            Get
                ' The read-only overload ends the class. For N6StartUp, as for every other column
                ' here, a caller who wants the flag honoured must go through the overload rather
                ' than the parameterless property.
                Return Me.GetFieldlong(Me(Me.dt760_029.N6StartUpColumn), Me.dt760_029.N6StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
