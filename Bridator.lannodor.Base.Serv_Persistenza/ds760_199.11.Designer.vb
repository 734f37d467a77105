Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase

    Partial Public Class _760_199Row
        Inherits DataRowBase

        Public Property S491Reddito() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S491RedditoColumn), dt760_199.S491RedditoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S491RedditoColumn), value, dt760_199.S491RedditoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S491Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S491RedditoColumn), dt760_199.S491RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S492CodZES() As String

            Get
                Return GetFieldString(Me(dt760_199.S492CodZESColumn), dt760_199.S492CodZESColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_199.S492CodZESColumn), value, dt760_199.S492CodZESColumn.ColumnName)
            End Set
        End Property
        Public Property S492NumPerImp() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S492NumPerImpColumn), dt760_199.S492NumPerImpColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_199.S492NumPerImpColumn), value, dt760_199.S492NumPerImpColumn.ColumnName)
            End Set
        End Property
        Public Property S492Reddito() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S492RedditoColumn), dt760_199.S492RedditoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S492RedditoColumn), value, dt760_199.S492RedditoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S492Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S492RedditoColumn), dt760_199.S492RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S493Totale() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S493TotaleColumn), dt760_199.S493TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S493TotaleColumn), value, dt760_199.S493TotaleColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S493Totale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S493TotaleColumn), dt760_199.S493TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S493Reddito() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S493RedditoColumn), dt760_199.S493RedditoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S493RedditoColumn), value, dt760_199.S493RedditoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S493Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S493RedditoColumn), dt760_199.S493RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S509Aliquota() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S509AliquotaColumn), dt760_199.S509AliquotaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_199.S509AliquotaColumn), value, dt760_199.S509AliquotaColumn.ColumnName)
            End Set
        End Property
        Public Property S510Aliquota() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S510AliquotaColumn), dt760_199.S510AliquotaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_199.S510AliquotaColumn), value, dt760_199.S510AliquotaColumn.ColumnName)
            End Set
        End Property
        Public Property S511Aliquota() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S511AliquotaColumn), dt760_199.S511AliquotaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_199.S511AliquotaColumn), value, dt760_199.S511AliquotaColumn.ColumnName)
            End Set
        End Property
        Public Property S512Aliquota() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S512AliquotaColumn), dt760_199.S512AliquotaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_199.S512AliquotaColumn), value, dt760_199.S512AliquotaColumn.ColumnName)
            End Set
        End Property
        Public Property S521Anno() As String
            Get
                Return GetFieldString(Me(dt760_199.S521AnnoColumn), dt760_199.S521AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_199.S521AnnoColumn), value, dt760_199.S521AnnoColumn.ColumnName)
            End Set
        End Property
        Public Property S521NumRata() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S521NumRataColumn), dt760_199.S521NumRataColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_199.S521NumRataColumn), value, dt760_199.S521NumRataColumn.ColumnName)
            End Set
        End Property
        Public Property S522Anno() As String

            Get
                Return GetFieldString(Me(dt760_199.S522AnnoColumn), dt760_199.S522AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_199.S522AnnoColumn), value, dt760_199.S522AnnoColumn.ColumnName)
            End Set
        End Property
        Public Property S522NumRata() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S522NumRataColumn), dt760_199.S522NumRataColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_199.S522NumRataColumn), value, dt760_199.S522NumRataColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
