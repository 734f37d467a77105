Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_006Row
        Inherits DataRowBase
        
        Private dtBIL_006 As _BIL_006DataTable
        
        Public Property AVI9() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI9Column), Me.dtBIL_006.AVI9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.AVI9Column), value, Me.dtBIL_006.AVI9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI9Column), Me.dtBIL_006.AVI9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_AVI9() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Q_AVI9Column), Me.dtBIL_006.Q_AVI9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.Q_AVI9Column), value, Me.dtBIL_006.Q_AVI9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_AVI9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Q_AVI9Column), Me.dtBIL_006.Q_AVI9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVI9Attr() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI9AttrColumn), Me.dtBIL_006.AVI9AttrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.AVI9AttrColumn), value, Me.dtBIL_006.AVI9AttrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI9Attr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI9AttrColumn), Me.dtBIL_006.AVI9AttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVI9AltreDest() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI9AltreDestColumn), Me.dtBIL_006.AVI9AltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.AVI9AltreDestColumn), value, Me.dtBIL_006.AVI9AltreDestColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI9AltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI9AltreDestColumn), Me.dtBIL_006.AVI9AltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVI9Incre() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI9IncreColumn), Me.dtBIL_006.AVI9IncreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.AVI9IncreColumn), value, Me.dtBIL_006.AVI9IncreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI9Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI9IncreColumn), Me.dtBIL_006.AVI9IncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVI9Decre() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI9DecreColumn), Me.dtBIL_006.AVI9DecreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.AVI9DecreColumn), value, Me.dtBIL_006.AVI9DecreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI9Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI9DecreColumn), Me.dtBIL_006.AVI9DecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVI9Ricla() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI9RiclaColumn), Me.dtBIL_006.AVI9RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.AVI9RiclaColumn), value, Me.dtBIL_006.AVI9RiclaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI9Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI9RiclaColumn), Me.dtBIL_006.AVI9RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVI10() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI10Column), Me.dtBIL_006.AVI10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.AVI10Column), value, Me.dtBIL_006.AVI10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI10Column), Me.dtBIL_006.AVI10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_AVI10() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Q_AVI10Column), Me.dtBIL_006.Q_AVI10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.Q_AVI10Column), value, Me.dtBIL_006.Q_AVI10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_AVI10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Q_AVI10Column), Me.dtBIL_006.Q_AVI10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVI10Attr() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI10AttrColumn), Me.dtBIL_006.AVI10AttrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.AVI10AttrColumn), value, Me.dtBIL_006.AVI10AttrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI10Attr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI10AttrColumn), Me.dtBIL_006.AVI10AttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVI10AltreDest() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI10AltreDestColumn), Me.dtBIL_006.AVI10AltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.AVI10AltreDestColumn), value, Me.dtBIL_006.AVI10AltreDestColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI10AltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI10AltreDestColumn), Me.dtBIL_006.AVI10AltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVI10Incre() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI10IncreColumn), Me.dtBIL_006.AVI10IncreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.AVI10IncreColumn), value, Me.dtBIL_006.AVI10IncreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI10Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI10IncreColumn), Me.dtBIL_006.AVI10IncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVI10Decre() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI10DecreColumn), Me.dtBIL_006.AVI10DecreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.AVI10DecreColumn), value, Me.dtBIL_006.AVI10DecreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI10Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI10DecreColumn), Me.dtBIL_006.AVI10DecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVI10Ricla() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI10RiclaColumn), Me.dtBIL_006.AVI10RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.AVI10RiclaColumn), value, Me.dtBIL_006.AVI10RiclaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI10Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI10RiclaColumn), Me.dtBIL_006.AVI10RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVI11() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI11Column), Me.dtBIL_006.AVI11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.AVI11Column), value, Me.dtBIL_006.AVI11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI11Column), Me.dtBIL_006.AVI11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_AVI11() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Q_AVI11Column), Me.dtBIL_006.Q_AVI11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.Q_AVI11Column), value, Me.dtBIL_006.Q_AVI11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_AVI11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.Q_AVI11Column), Me.dtBIL_006.Q_AVI11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AVI11Attr() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI11AttrColumn), Me.dtBIL_006.AVI11AttrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dtBIL_006.AVI11AttrColumn), value, Me.dtBIL_006.AVI11AttrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AVI11Attr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_006.AVI11AttrColumn), Me.dtBIL_006.AVI11AttrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
