' Gives typed decimal access to the columns of one row of the dt760_032 table inside the
' ds760_Obbligatori dataset, one property per column. Each read hands the row's current raw value
' for the column, the column's name and the caller's bolNegative flag to the inherited
' GetFieldDec. Each write hands the current raw value, the new value and the column name to the
' inherited SetField, so any conversion of stored values happens in those two base methods. The
' properties hold no state of their own and need no call order. Option Strict Off lets implicit
' narrowing conversions compile without explicit casts.
Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_032Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
		''' <summary>
		''' bolNegative defaults to False, so a plain read such as row.ImpSosQ9 passes False to
		''' GetFieldDec. Reading row.ImpSosQ9(True) passes True instead.
		''' </summary>
		Public Property ImpSosQ9(Optional bolNegative As Boolean = False) As Decimal
            Get
				' Me(column) indexes the row by its DataColumn object rather than by name, so
				' renaming the column does not break the lookup. The name is passed separately to
				' GetFieldDec.
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ9Column), Me.dt760_032.ImpSosQ9Column.ColumnName, bolNegative)
            End Get
            Set
				' The setter never passes bolNegative on, so row.ImpSosQ9(True) = 5D and
				' row.ImpSosQ9 = 5D make the same SetField call with the stored value, 5D and the
				' column name.
				Me.SetField(Me(Me.dt760_032.ImpSosQ9Column), value, Me.dt760_032.ImpSosQ9Column.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' Follows the same read and write path as ImpSosQ9, against the ImpSosQ14 column.
		''' </summary>
		Public Property ImpSosQ14(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ14Column), Me.dt760_032.ImpSosQ14Column.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ14Column), value, Me.dt760_032.ImpSosQ14Column.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' Maps to its own ImpSosIAS column. Writing it leaves the numbered ImpSos columns
		''' untouched.
		''' </summary>
		Public Property ImpSosIAS(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosIASColumn), Me.dt760_032.ImpSosIASColumn.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosIASColumn), value, Me.dt760_032.ImpSosIASColumn.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' ImpSosQ19 and ImpSosQ19_Ires are backed by two distinct columns, so setting one does not
		''' change the other.
		''' </summary>
		Public Property ImpSosQ19(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ19Column), Me.dt760_032.ImpSosQ19Column.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ19Column), value, Me.dt760_032.ImpSosQ19Column.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' Reads pass the ImpSosQ19_Ires column's own name to GetFieldDec, not the name of
		''' ImpSosQ19.
		''' </summary>
		Public Property ImpSosQ19_Ires(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ19_IresColumn), Me.dt760_032.ImpSosQ19_IresColumn.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ19_IresColumn), value, Me.dt760_032.ImpSosQ19_IresColumn.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' Uses the same optional-flag signature as the other accessors, so callers can switch
		''' between columns without changing call syntax.
		''' </summary>
		Public Property ImpSosQ20(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ20Column), Me.dt760_032.ImpSosQ20Column.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ20Column), value, Me.dt760_032.ImpSosQ20Column.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' The column object is fetched from dt760_032 on every access, so each read goes to the
		''' current row's data.
		''' </summary>
		Public Property ImpSosQ24(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ24Column), Me.dt760_032.ImpSosQ24Column.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ24Column), value, Me.dt760_032.ImpSosQ24Column.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' ImpSosQ25c4 and ImpSosQ25c6 are separate columns, each with its own getter and setter
		''' pair.
		''' </summary>
		Public Property ImpSosQ25c4(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ25c4Column), Me.dt760_032.ImpSosQ25c4Column.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ25c4Column), value, Me.dt760_032.ImpSosQ25c4Column.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' Any change to how these values are read belongs in GetFieldDec, since this body only
		''' forwards arguments.
		''' </summary>
		Public Property ImpSosQ25c6(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ25c6Column), Me.dt760_032.ImpSosQ25c6Column.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ25c6Column), value, Me.dt760_032.ImpSosQ25c6Column.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' The return type is Decimal, so a caller that wants a different numeric type converts the
		''' result itself.
		''' </summary>
		Public Property ImpSosQ28(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ28Column), Me.dt760_032.ImpSosQ28Column.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ28Column), value, Me.dt760_032.ImpSosQ28Column.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' Passes the ImpSosQ37 column object both to the row indexer and, through ColumnName, as
		''' the name argument.
		''' </summary>
		Public Property ImpSosQ37(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ37Column), Me.dt760_032.ImpSosQ37Column.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ37Column), value, Me.dt760_032.ImpSosQ37Column.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' ImpSosQ38c2 follows the same pattern. Only the column it targets differs from its
		''' neighbours.
		''' </summary>
		Public Property ImpSosQ38c2(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ38c2Column), Me.dt760_032.ImpSosQ38c2Column.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ38c2Column), value, Me.dt760_032.ImpSosQ38c2Column.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' Writes go through SetField rather than assigning Me(column) directly, so the base class
		''' sees both the old and the new value.
		''' </summary>
		Public Property ImpSosQ42(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ42Column), Me.dt760_032.ImpSosQ42Column.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ42Column), value, Me.dt760_032.ImpSosQ42Column.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' ImpSosQ49Saldo and ImpSosQ49IAcc share a prefix but address two distinct columns.
		''' </summary>
		Public Property ImpSosQ49Saldo(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ49SaldoColumn), Me.dt760_032.ImpSosQ49SaldoColumn.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ49SaldoColumn), value, Me.dt760_032.ImpSosQ49SaldoColumn.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' Reading with bolNegative True affects only the value returned. The stored value is left
		''' as it is.
		''' </summary>
		Public Property ImpSosQ49IAcc(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ49IAccColumn), Me.dt760_032.ImpSosQ49IAccColumn.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ49IAccColumn), value, Me.dt760_032.ImpSosQ49IAccColumn.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' Uses the same accessor pattern, against the ImpSosQ52 column.
		''' </summary>
		Public Property ImpSosQ52(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ52Column), Me.dt760_032.ImpSosQ52Column.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ52Column), value, Me.dt760_032.ImpSosQ52Column.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' A write here changes only the ImpSosQ53 column of this row.
		''' </summary>
		Public Property ImpSosQ53(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ53Column), Me.dt760_032.ImpSosQ53Column.ColumnName, bolNegative)
            End Get
            Set
				Me.SetField(Me(Me.dt760_032.ImpSosQ53Column), value, Me.dt760_032.ImpSosQ53Column.ColumnName)
            End Set
        End Property
        
		''' <summary>
		''' ImpSosQ58IRata is the last accessor in this row class and follows the same read and
		''' write path.
		''' </summary>
		Public Property ImpSosQ58IRata(Optional bolNegative As Boolean = False) As Decimal
            Get
				Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ58IRataColumn), Me.dt760_032.ImpSosQ58IRataColumn.ColumnName, bolNegative)
            End Get
            Set
				' As in every setter here, the current stored value is read first and passed to
				' SetField together with the incoming value.
				Me.SetField(Me(Me.dt760_032.ImpSosQ58IRataColumn), value, Me.dt760_032.ImpSosQ58IRataColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
