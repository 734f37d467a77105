Partial Public Class ds760_103
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_103Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_103 As _760_103DataTable
        
        Public Overloads Property FC14Art105() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC14Art105Column), dt760_103.FC14Art105Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.FC14Art105Column), value, dt760_103.FC14Art105Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property FC14Art105(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC14Art105Column), dt760_103.FC14Art105Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property FC14Art106() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC14Art106Column), dt760_103.FC14Art106Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.FC14Art106Column), value, dt760_103.FC14Art106Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property FC14Art106(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC14Art106Column), dt760_103.FC14Art106Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property FC14() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC14Column), dt760_103.FC14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.FC14Column), value, dt760_103.FC14Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property FC14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC14Column), dt760_103.FC14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property FC15DiCui() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC15DiCuiColumn), dt760_103.FC15DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.FC15DiCuiColumn), value, dt760_103.FC15DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property FC15DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC15DiCuiColumn), dt760_103.FC15DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property FC15() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC15Column), dt760_103.FC15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.FC15Column), value, dt760_103.FC15Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property FC15(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC15Column), dt760_103.FC15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property FC16AltreSp() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC16AltreSpColumn), dt760_103.FC16AltreSpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.FC16AltreSpColumn), value, dt760_103.FC16AltreSpColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property FC16AltreSp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC16AltreSpColumn), dt760_103.FC16AltreSpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property FC16c1() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC16c1Column), dt760_103.FC16c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.FC16c1Column), value, dt760_103.FC16c1Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property FC16c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC16c1Column), dt760_103.FC16c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property FC16c2() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC16c2Column), dt760_103.FC16c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.FC16c2Column), value, dt760_103.FC16c2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property FC16c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC16c2Column), dt760_103.FC16c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property FC16() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC16Column), dt760_103.FC16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.FC16Column), value, dt760_103.FC16Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property FC16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC16Column), dt760_103.FC16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property FC17() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC17Column), dt760_103.FC17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.FC17Column), value, dt760_103.FC17Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property FC17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC17Column), dt760_103.FC17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property FC18() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC18Column), dt760_103.FC18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.FC18Column), value, dt760_103.FC18Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property FC18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC18Column), dt760_103.FC18Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod01() As String
            Get
                Return GetFieldString(Me(dt760_103.VarAumCod01Column), dt760_103.VarAumCod01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_103.VarAumCod01Column), value, dt760_103.VarAumCod01Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal01() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarAumVal01Column), dt760_103.VarAumVal01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.VarAumVal01Column), value, dt760_103.VarAumVal01Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarAumVal01Column), dt760_103.VarAumVal01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod02() As String
            Get
                Return GetFieldString(Me(dt760_103.VarAumCod02Column), dt760_103.VarAumCod02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_103.VarAumCod02Column), value, dt760_103.VarAumCod02Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal02() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarAumVal02Column), dt760_103.VarAumVal02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.VarAumVal02Column), value, dt760_103.VarAumVal02Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarAumVal02Column), dt760_103.VarAumVal02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod03() As String
            Get
                Return GetFieldString(Me(dt760_103.VarAumCod03Column), dt760_103.VarAumCod03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_103.VarAumCod03Column), value, dt760_103.VarAumCod03Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal03() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarAumVal03Column), dt760_103.VarAumVal03Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.VarAumVal03Column), value, dt760_103.VarAumVal03Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal03(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarAumVal03Column), dt760_103.VarAumVal03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod04() As String
            Get
                Return GetFieldString(Me(dt760_103.VarAumCod04Column), dt760_103.VarAumCod04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_103.VarAumCod04Column), value, dt760_103.VarAumCod04Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal04() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarAumVal04Column), dt760_103.VarAumVal04Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.VarAumVal04Column), value, dt760_103.VarAumVal04Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal04(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarAumVal04Column), dt760_103.VarAumVal04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod05() As String
            Get
                Return GetFieldString(Me(dt760_103.VarAumCod05Column), dt760_103.VarAumCod05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_103.VarAumCod05Column), value, dt760_103.VarAumCod05Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal05() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarAumVal05Column), dt760_103.VarAumVal05Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.VarAumVal05Column), value, dt760_103.VarAumVal05Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal05(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarAumVal05Column), dt760_103.VarAumVal05Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
