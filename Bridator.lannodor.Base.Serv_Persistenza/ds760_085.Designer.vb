Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_085
    Inherits DataSetBase

    Public Partial Class _760_085Row
        Inherits DataRowBase

        Private dt760_085 As _760_085DataTable

        Public Property V41c2() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_085.V41c2Column), dt760_085.V41c2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna V41c2 della tabella 760_085", value.ToString))
                Else
                    Me.SetField(Me.Item(dt760_085.V41c2Column), value, dt760_085.V41c2Column.ColumnName)
                End If
            End Set
        End Property

        Public Property V41c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V41c3Column), dt760_085.V41c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt760_085.V41c3Column), value, dt760_085.V41c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V41c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V41c3Column), dt760_085.V41c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V42c1() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_085.V42c1Column), dt760_085.V42c1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_085.V42c1Column), value, dt760_085.V42c1Column.ColumnName)
            End Set
        End Property

        Public Property V42c2() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_085.V42c2Column), dt760_085.V42c2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna V42c2 della tabella 760_085", value.ToString))
                Else
                    Me.SetField(Me.Item(dt760_085.V42c2Column), value, dt760_085.V42c2Column.ColumnName)
                End If
            End Set
        End Property

        Public Property V42c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V42c3Column), dt760_085.V42c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt760_085.V42c3Column), value, dt760_085.V42c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V42c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V42c3Column), dt760_085.V42c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V43c1() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_085.V43c1Column), dt760_085.V43c1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_085.V43c1Column), value, dt760_085.V43c1Column.ColumnName)
            End Set
        End Property

        Public Property V43c2() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_085.V43c2Column), dt760_085.V43c2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna V43c2 della tabella 760_085", value.ToString))
                Else
                    Me.SetField(Me.Item(dt760_085.V43c2Column), value, dt760_085.V43c2Column.ColumnName)
                End If
            End Set
        End Property

        Public Property V43c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V43c3Column), dt760_085.V43c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt760_085.V43c3Column), value, dt760_085.V43c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V43c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V43c3Column), dt760_085.V43c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V44c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V44c2Column), dt760_085.V44c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt760_085.V44c2Column), value, dt760_085.V44c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V44c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V44c2Column), dt760_085.V44c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V44c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V44c3Column), dt760_085.V44c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt760_085.V44c3Column), value, dt760_085.V44c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V44c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V44c3Column), dt760_085.V44c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V45c1() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_085.V45c1Column), dt760_085.V45c1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_085.V45c1Column), value, dt760_085.V45c1Column.ColumnName)
            End Set
        End Property

        Public Property V45c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V45c2Column), dt760_085.V45c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt760_085.V45c2Column), value, dt760_085.V45c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V45c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V45c2Column), dt760_085.V45c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V45c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V45c3Column), dt760_085.V45c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt760_085.V45c3Column), value, dt760_085.V45c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V45c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V45c3Column), dt760_085.V45c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V46c1() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_085.V46c1Column), dt760_085.V46c1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_085.V46c1Column), value, dt760_085.V46c1Column.ColumnName)
            End Set
        End Property

        Public Property V46c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V46c2Column), dt760_085.V46c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt760_085.V46c2Column), value, dt760_085.V46c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V46c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V46c2Column), dt760_085.V46c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V46c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V46c3Column), dt760_085.V46c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt760_085.V46c3Column), value, dt760_085.V46c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V46c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V46c3Column), dt760_085.V46c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V47c1() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_085.V47c1Column), dt760_085.V47c1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_085.V47c1Column), value, dt760_085.V47c1Column.ColumnName)
            End Set
        End Property

        Public Property V47c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V47c2Column), dt760_085.V47c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt760_085.V47c2Column), value, dt760_085.V47c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V47c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V47c2Column), dt760_085.V47c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V47c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V47c3Column), dt760_085.V47c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt760_085.V47c3Column), value, dt760_085.V47c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V47c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V47c3Column), dt760_085.V47c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V48c1() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_085.V48c1Column), dt760_085.V48c1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_085.V48c1Column), value, dt760_085.V48c1Column.ColumnName)
            End Set
        End Property

        Public Property V48c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V48c2Column), dt760_085.V48c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt760_085.V48c2Column), value, dt760_085.V48c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V48c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V48c2Column), dt760_085.V48c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V48c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V48c3Column), dt760_085.V48c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt760_085.V48c3Column), value, dt760_085.V48c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property V48c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V48c3Column), dt760_085.V48c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property V49() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_085.V49Column), dt760_085.V49Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(dt760_085.V49Column), value, dt760_085.V49Column.ColumnName)
            End Set
        End Property

    End Class
End Class
