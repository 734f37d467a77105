Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_140
    Inherits DataSetBase

    Partial Public Class _760_140Row
        Inherits DataRowBase

        Public Property Tot_S1_Cod74() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod74Column), dt760_140.Tot_S1_Cod74Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod74Column), value, dt760_140.Tot_S1_Cod74Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod74(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod74Column), dt760_140.Tot_S1_Cod74Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod75() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod75Column), dt760_140.Tot_S1_Cod75Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod75Column), value, dt760_140.Tot_S1_Cod75Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod75(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod75Column), dt760_140.Tot_S1_Cod75Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod77() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod77Column), dt760_140.Tot_S1_Cod77Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod77Column), value, dt760_140.Tot_S1_Cod77Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod77(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod77Column), dt760_140.Tot_S1_Cod77Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod78() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod78Column), dt760_140.Tot_S1_Cod78Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod78Column), value, dt760_140.Tot_S1_Cod78Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod78(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod78Column), dt760_140.Tot_S1_Cod78Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod80() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod80Column), dt760_140.Tot_S1_Cod80Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod80Column), value, dt760_140.Tot_S1_Cod80Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod80(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod80Column), dt760_140.Tot_S1_Cod80Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod81() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod81Column), dt760_140.Tot_S1_Cod81Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod81Column), value, dt760_140.Tot_S1_Cod81Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod81(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod81Column), dt760_140.Tot_S1_Cod81Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod85() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod85Column), dt760_140.Tot_S1_Cod85Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod85Column), value, dt760_140.Tot_S1_Cod85Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod85(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod85Column), dt760_140.Tot_S1_Cod85Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod86() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod86Column), dt760_140.Tot_S1_Cod86Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod86Column), value, dt760_140.Tot_S1_Cod86Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod86(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod86Column), dt760_140.Tot_S1_Cod86Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod87() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod87Column), dt760_140.Tot_S1_Cod87Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod87Column), value, dt760_140.Tot_S1_Cod87Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod87(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod87Column), dt760_140.Tot_S1_Cod87Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod88() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod88Column), dt760_140.Tot_S1_Cod88Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod88Column), value, dt760_140.Tot_S1_Cod88Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod88(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod88Column), dt760_140.Tot_S1_Cod88Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod89() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod89Column), dt760_140.Tot_S1_Cod89Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod89Column), value, dt760_140.Tot_S1_Cod89Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod89(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod89Column), dt760_140.Tot_S1_Cod89Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod90() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod90Column), dt760_140.Tot_S1_Cod90Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod90Column), value, dt760_140.Tot_S1_Cod90Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod90(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod90Column), dt760_140.Tot_S1_Cod90Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod93() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod93Column), dt760_140.Tot_S1_Cod93Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod93Column), value, dt760_140.Tot_S1_Cod93Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod93(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod93Column), dt760_140.Tot_S1_Cod93Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod94() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod94Column), dt760_140.Tot_S1_Cod94Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod94Column), value, dt760_140.Tot_S1_Cod94Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod94(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod94Column), dt760_140.Tot_S1_Cod94Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_Cod96() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod96Column), dt760_140.Tot_S1_Cod96Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_Cod96Column), value, dt760_140.Tot_S1_Cod96Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_Cod96(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_Cod96Column), dt760_140.Tot_S1_Cod96Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodA1() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_CodA1Column), dt760_140.Tot_S1_CodA1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_CodA1Column), value, dt760_140.Tot_S1_CodA1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodA1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_CodA1Column), dt760_140.Tot_S1_CodA1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodA2() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_CodA2Column), dt760_140.Tot_S1_CodA2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_CodA2Column), value, dt760_140.Tot_S1_CodA2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodA2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_CodA2Column), dt760_140.Tot_S1_CodA2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodA3() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_CodA3Column), dt760_140.Tot_S1_CodA3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt760_140.Tot_S1_CodA3Column), value, dt760_140.Tot_S1_CodA3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodA3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_140.Tot_S1_CodA3Column), dt760_140.Tot_S1_CodA3Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
