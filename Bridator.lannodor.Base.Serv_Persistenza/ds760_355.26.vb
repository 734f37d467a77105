' Adds typed accessors to the row class of a partial dataset, one for each column of the dt760_355
' table, grouped as three code/value pairs. Each getter indexes the row with the column object and
' passes the raw cell and the column name to a base helper that returns a String or a Long. Each
' setter passes the current cell, the new value and the column name to the base SetField. Each
' Long column also gets a read-only overload that forwards a Boolean flag to the same helper. The
' values live only in the underlying row, and these properties keep no copy.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel

Partial Public Class ds760_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_355Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The same column object both indexes the row and supplies the name, so the lookup and the
        ''' reported name cannot disagree.
        ''' </summary>
        Public Property F55_VarDimCod94() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod94Column), Me.dt760_355.F55_VarDimCod94Column.ColumnName)
            End Get
            Set
                ' The current cell is passed ahead of the new value, so the base helper receives
                ' the old and new content together.
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod94Column), value, Me.dt760_355.F55_VarDimCod94Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal94() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal94Column), Me.dt760_355.F55_VarDimVal94Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal94Column), value, Me.dt760_355.F55_VarDimVal94Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A read-only overload that differs only by its parameter. It sends bolNegative as an
        ''' extra argument to GetFieldlong, and assignments go through the parameterless property
        ''' above.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal94(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal94Column), Me.dt760_355.F55_VarDimVal94Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The second code/value pair follows the same get/set pattern.
        ''' </summary>
        Public Property F31_VarAumCod51() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F31_VarAumCod51Column), Me.dt760_355.F31_VarAumCod51Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F31_VarAumCod51Column), value, Me.dt760_355.F31_VarAumCod51Column.ColumnName)
            End Set
        End Property
        
        Public Property F31_VarAumVal51() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal51Column), Me.dt760_355.F31_VarAumVal51Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F31_VarAumVal51Column), value, Me.dt760_355.F31_VarAumVal51Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F31_VarAumVal51(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F31_VarAumVal51Column), Me.dt760_355.F31_VarAumVal51Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F55_VarDimCod51() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod51Column), Me.dt760_355.F55_VarDimCod51Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod51Column), value, Me.dt760_355.F55_VarDimCod51Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal51() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal51Column), Me.dt760_355.F55_VarDimVal51Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal51Column), value, Me.dt760_355.F55_VarDimVal51Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other overloads, it reads only and never writes the row.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal51(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal51Column), Me.dt760_355.F55_VarDimVal51Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
