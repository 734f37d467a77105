' Gives the ds760_072 dataset row typed accessors for paired code and value columns in slots 50 to
' 53 and 55 to 62. Each slot has a String code property and a Long value property. Every accessor
' takes its column object from dt760_072, reads the current cell through the row indexer, and
' hands that cell with the column name to the base helpers GetFieldString, GetFieldlong or
' SetField. Value reads come in two forms. One is a read-write form that passes False as the flag,
' and the other, for slots 50 to 61, is a read-only overload that forwards the caller's Boolean.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Code of slot 50; this getter and setter pair is the template every other code slot
        ''' repeats, differing only in which column object it takes from dt760_072.
        ''' </summary>
        Public Property [VarDimCod50]() As String
            Get
                ' Indexing the row with the column object, not the name string, picks the cell
                ' directly; the name is passed separately, and how a null or empty cell becomes a
                ' String is left to GetFieldString.
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod50Column), Me.dt760_072.VarDimCod50Column.ColumnName)
            End Get
            Set
                ' SetField receives the cell's current value first, then the new value, then the
                ' column name, the same lead arguments the getters use, so the helper is given
                ' both the old and the new content of the cell.
                Me.SetField(Me(Me.dt760_072.VarDimCod50Column), value, Me.dt760_072.VarDimCod50Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Value of slot 50 in its plain form; row.VarDimVal50 and row.VarDimVal50(False) reach
        ''' GetFieldlong with identical arguments and so return the same Long.
        ''' </summary>
        Public Property [VarDimVal50]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal50Column), Me.dt760_072.VarDimVal50Column.ColumnName, False)
            End Get
            Set
                ' Under Option Strict Off a caller may assign a Double here, and Visual Basic
                ' narrows it to Long with banker's rounding, so 2.5 is stored as 2 and 3.5 as 4
                ' before SetField runs.
                Me.SetField(Me(Me.dt760_072.VarDimVal50Column), value, Me.dt760_072.VarDimVal50Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overload chosen when the caller supplies a Boolean argument; it has no setter, so writes
        ''' to slot 50 must go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property [VarDimVal50](ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes to GetFieldlong unchanged; what True does to the result is decided
                ' there, not here.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal50Column), Me.dt760_072.VarDimVal50Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 51 mirrors slot 50; because every slot spells out its own calls, a change to how
        ''' codes are read must be repeated in each getter.
        ''' </summary>
        Public Property [VarDimCod51]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod51Column), Me.dt760_072.VarDimCod51Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod51Column), value, Me.dt760_072.VarDimCod51Column.ColumnName)
            End Set
        End Property
        
        Public Property [VarDimVal51]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal51Column), Me.dt760_072.VarDimVal51Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal51Column), value, Me.dt760_072.VarDimVal51Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like every Boolean overload, this one is matched only when an argument is written;
        ''' VarDimVal51 with no parentheses binds to the read-write form above.
        ''' </summary>
        Public ReadOnly Property [VarDimVal51](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal51Column), Me.dt760_072.VarDimVal51Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [VarDimCod52]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod52Column), Me.dt760_072.VarDimCod52Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod52Column), value, Me.dt760_072.VarDimCod52Column.ColumnName)
            End Set
        End Property
        
        Public Property [VarDimVal52]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal52Column), Me.dt760_072.VarDimVal52Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal52Column), value, Me.dt760_072.VarDimVal52Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only variant for slot 52; it and its parameterless sibling use the same column
        ''' object, so they read the same cell and differ only in the flag.
        ''' </summary>
        Public ReadOnly Property [VarDimVal52](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal52Column), Me.dt760_072.VarDimVal52Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [VarDimCod53]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod53Column), Me.dt760_072.VarDimCod53Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod53Column), value, Me.dt760_072.VarDimCod53Column.ColumnName)
            End Set
        End Property
        
        Public Property [VarDimVal53]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal53Column), Me.dt760_072.VarDimVal53Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal53Column), value, Me.dt760_072.VarDimVal53Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 53 is the last before the numbering resumes at 55, so code that builds these
        ''' property names from a counter would find no slot 54 accessor.
        ''' </summary>
        Public ReadOnly Property [VarDimVal53](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal53Column), Me.dt760_072.VarDimVal53Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 55 comes straight after slot 53 with the same code, value and flag properties, each
        ''' bound to its own column object.
        ''' </summary>
        Public Property [VarDimCod55]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod55Column), Me.dt760_072.VarDimCod55Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod55Column), value, Me.dt760_072.VarDimCod55Column.ColumnName)
            End Set
        End Property
        
        Public Property [VarDimVal55]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal55Column), Me.dt760_072.VarDimVal55Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal55Column), value, Me.dt760_072.VarDimVal55Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [VarDimVal55](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal55Column), Me.dt760_072.VarDimVal55Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [VarDimCod56]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod56Column), Me.dt760_072.VarDimCod56Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod56Column), value, Me.dt760_072.VarDimCod56Column.ColumnName)
            End Set
        End Property
        
        Public Property [VarDimVal56]() As Long
            Get
                ' Like the other plain reads, slot 56 fixes the flag at False, so its result
                ' matches what VarDimVal56(False) returns.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal56Column), Me.dt760_072.VarDimVal56Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal56Column), value, Me.dt760_072.VarDimVal56Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [VarDimVal56](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal56Column), Me.dt760_072.VarDimVal56Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [VarDimCod57]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod57Column), Me.dt760_072.VarDimCod57Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod57Column), value, Me.dt760_072.VarDimCod57Column.ColumnName)
            End Set
        End Property
        
        Public Property [VarDimVal57]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal57Column), Me.dt760_072.VarDimVal57Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal57Column), value, Me.dt760_072.VarDimVal57Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [VarDimVal57](ByVal bolNegative As Boolean) As Long
            Get
                ' Same forwarding as the other overloads; a True here and a False through the
                ' plain property hit the same cell, so any difference between the two results
                ' comes from GetFieldlong alone.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal57Column), Me.dt760_072.VarDimVal57Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [VarDimCod58]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod58Column), Me.dt760_072.VarDimCod58Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod58Column), value, Me.dt760_072.VarDimCod58Column.ColumnName)
            End Set
        End Property
        
        Public Property [VarDimVal58]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal58Column), Me.dt760_072.VarDimVal58Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal58Column), value, Me.dt760_072.VarDimVal58Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [VarDimVal58](ByVal bolNegative As Boolean) As Long
            Get
                ' Forwarding the flag lets one column serve both reads without a second stored
                ' value.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal58Column), Me.dt760_072.VarDimVal58Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [VarDimCod59]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod59Column), Me.dt760_072.VarDimCod59Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod59Column), value, Me.dt760_072.VarDimCod59Column.ColumnName)
            End Set
        End Property
        
        Public Property [VarDimVal59]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal59Column), Me.dt760_072.VarDimVal59Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal59Column), value, Me.dt760_072.VarDimVal59Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [VarDimVal59](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal59Column), Me.dt760_072.VarDimVal59Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Code of slot 60; Strings pass to SetField with no trimming or length check in this
        ''' class, so any limit on codes is up to SetField or the column itself.
        ''' </summary>
        Public Property [VarDimCod60]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod60Column), Me.dt760_072.VarDimCod60Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod60Column), value, Me.dt760_072.VarDimCod60Column.ColumnName)
            End Set
        End Property
        
        Public Property [VarDimVal60]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal60Column), Me.dt760_072.VarDimVal60Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal60Column), value, Me.dt760_072.VarDimVal60Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [VarDimVal60](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal60Column), Me.dt760_072.VarDimVal60Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property [VarDimCod61]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod61Column), Me.dt760_072.VarDimCod61Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod61Column), value, Me.dt760_072.VarDimCod61Column.ColumnName)
            End Set
        End Property
        
        Public Property [VarDimVal61]() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal61Column), Me.dt760_072.VarDimVal61Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal61Column), value, Me.dt760_072.VarDimVal61Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Slot 61 holds the last Boolean overload; slot 62 below has none.
        ''' </summary>
        Public ReadOnly Property [VarDimVal61](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal61Column), Me.dt760_072.VarDimVal61Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Code of slot 62, the highest slot, with the same getter and setter shape as slot 50.
        ''' </summary>
        Public Property [VarDimCod62]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod62Column), Me.dt760_072.VarDimCod62Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod62Column), value, Me.dt760_072.VarDimCod62Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This value property has only the parameterless form, so bridator reads always pass False as
        ''' the negation flag.
        ''' </summary>
        Public Property [VarDimVal62]() As Long
            Get
                ' With no Boolean overload for slot 62, a caller written against another slot's
                ' flag form cannot be moved to this slot by changing only the number.
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal62Column), Me.dt760_072.VarDimVal62Column.ColumnName, False)
            End Get
            Set
                ' Any change to how values are written should be applied across every slot's
                ' setter alike. Each setter repeats the same call with bridator own column.
                Me.SetField(Me(Me.dt760_072.VarDimVal62Column), value, Me.dt760_072.VarDimVal62Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
