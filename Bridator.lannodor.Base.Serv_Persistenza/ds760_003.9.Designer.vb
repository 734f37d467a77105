Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_003
    Inherits DataSetBase
	
	Partial Public Class _760_003Row
		Inherits DataRowBase
		
        Public Property AltroEsenteC5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.AltroEsenteC5Column), Me.dt760_003.AltroEsenteC5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.AltroEsenteC5Column), value, Me.dt760_003.AltroEsenteC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltroEsenteC5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.AltroEsenteC5Column), Me.dt760_003.AltroEsenteC5Column.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property AgevACE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.AgevACEColumn), Me.dt760_003.AgevACEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.AgevACEColumn), value, Me.dt760_003.AgevACEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AgevACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.AgevACEColumn), Me.dt760_003.AgevACEColumn.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property VarDimCod57() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod57Column), Me.dt760_003.VarDimCod57Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod57Column), value, Me.dt760_003.VarDimCod57Column.ColumnName)
            End Set
        End Property
		
        Public Property VarDimVal57() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal57Column), Me.dt760_003.VarDimVal57Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal57Column), value, Me.dt760_003.VarDimVal57Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal57(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal57Column), Me.dt760_003.VarDimVal57Column.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property VarDimCod58() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod58Column), Me.dt760_003.VarDimCod58Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod58Column), value, Me.dt760_003.VarDimCod58Column.ColumnName)
            End Set
        End Property
		
        Public Property VarDimVal58() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal58Column), Me.dt760_003.VarDimVal58Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal58Column), value, Me.dt760_003.VarDimVal58Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal58(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal58Column), Me.dt760_003.VarDimVal58Column.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property VarDimCod59() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod59Column), Me.dt760_003.VarDimCod59Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod59Column), value, Me.dt760_003.VarDimCod59Column.ColumnName)
            End Set
        End Property
		
        Public Property VarDimVal59() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal59Column), Me.dt760_003.VarDimVal59Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal59Column), value, Me.dt760_003.VarDimVal59Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal59(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal59Column), Me.dt760_003.VarDimVal59Column.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property VarDimCod60() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod60Column), Me.dt760_003.VarDimCod60Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod60Column), value, Me.dt760_003.VarDimCod60Column.ColumnName)
            End Set
        End Property
		
        Public Property VarDimVal60() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal60Column), Me.dt760_003.VarDimVal60Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal60Column), value, Me.dt760_003.VarDimVal60Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal60(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal60Column), Me.dt760_003.VarDimVal60Column.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property VarDimCod61() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod61Column), Me.dt760_003.VarDimCod61Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod61Column), value, Me.dt760_003.VarDimCod61Column.ColumnName)
            End Set
        End Property
		
        Public Property VarDimVal61() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal61Column), Me.dt760_003.VarDimVal61Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal61Column), value, Me.dt760_003.VarDimVal61Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal61(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal61Column), Me.dt760_003.VarDimVal61Column.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property VarDimCod62() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod62Column), Me.dt760_003.VarDimCod62Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod62Column), value, Me.dt760_003.VarDimCod62Column.ColumnName)
            End Set
        End Property
		
        Public Property VarDimVal62() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal62Column), Me.dt760_003.VarDimVal62Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal62Column), value, Me.dt760_003.VarDimVal62Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal62(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal62Column), Me.dt760_003.VarDimVal62Column.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property VarDimCod63() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod63Column), Me.dt760_003.VarDimCod63Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod63Column), value, Me.dt760_003.VarDimCod63Column.ColumnName)
            End Set
        End Property
		
        Public Property VarDimVal63() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal63Column), Me.dt760_003.VarDimVal63Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal63Column), value, Me.dt760_003.VarDimVal63Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal63(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal63Column), Me.dt760_003.VarDimVal63Column.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property VarDimCod64() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod64Column), Me.dt760_003.VarDimCod64Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod64Column), value, Me.dt760_003.VarDimCod64Column.ColumnName)
            End Set
        End Property
		
        Public Property VarDimVal64() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal64Column), Me.dt760_003.VarDimVal64Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal64Column), value, Me.dt760_003.VarDimVal64Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal64(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal64Column), Me.dt760_003.VarDimVal64Column.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property VarDimCod65() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod65Column), Me.dt760_003.VarDimCod65Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod65Column), value, Me.dt760_003.VarDimCod65Column.ColumnName)
            End Set
        End Property
		
        Public Property VarDimVal65() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal65Column), Me.dt760_003.VarDimVal65Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal65Column), value, Me.dt760_003.VarDimVal65Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal65(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal65Column), Me.dt760_003.VarDimVal65Column.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property VarDimCod67() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod67Column), Me.dt760_003.VarDimCod67Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_003.VarDimCod67Column), value, Me.dt760_003.VarDimCod67Column.ColumnName)
            End Set
        End Property
		
        Public Property VarDimVal67() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal67Column), Me.dt760_003.VarDimVal67Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.VarDimVal67Column), value, Me.dt760_003.VarDimVal67Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal67(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal67Column), Me.dt760_003.VarDimVal67Column.ColumnName, bolNegative)
            End Get
        End Property
		
        Public Property ReddImpCoop() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ReddImpCoopColumn), Me.dt760_003.ReddImpCoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_003.ReddImpCoopColumn), value, Me.dt760_003.ReddImpCoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddImpCoop(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.ReddImpCoopColumn), Me.dt760_003.ReddImpCoopColumn.ColumnName, bolNegative)
            End Get
        End Property
		
	End Class
	
End Class
