Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_031
    Inherits DataSetBase


    Partial Public Class _760_031Row
        Inherits DataRowBase

        Public ReadOnly Property EC1_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC1_ValFisColumn), dt760_031.EC1_ValFisColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC1_EccResidua() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC1_EccResiduaColumn), dt760_031.EC1_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC1_EccResiduaColumn), value, dt760_031.EC1_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC1_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC1_EccResiduaColumn), dt760_031.EC1_EccResiduaColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC2_EccPreg() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC2_EccPregColumn), dt760_031.EC2_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC2_EccPregColumn), value, dt760_031.EC2_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC2_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC2_EccPregColumn), dt760_031.EC2_EccPregColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC2_Dec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC2_DecColumn), dt760_031.EC2_DecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC2_DecColumn), value, dt760_031.EC2_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC2_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC2_DecColumn), dt760_031.EC2_DecColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC2_ValCiv() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC2_ValCivColumn), dt760_031.EC2_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC2_ValCivColumn), value, dt760_031.EC2_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC2_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC2_ValCivColumn), dt760_031.EC2_ValCivColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC2_ValFis() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC2_ValFisColumn), dt760_031.EC2_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC2_ValFisColumn), value, dt760_031.EC2_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC2_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC2_ValFisColumn), dt760_031.EC2_ValFisColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC2_EccResidua() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC2_EccResiduaColumn), dt760_031.EC2_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC2_EccResiduaColumn), value, dt760_031.EC2_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC2_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC2_EccResiduaColumn), dt760_031.EC2_EccResiduaColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC3_EccPreg() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC3_EccPregColumn), dt760_031.EC3_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC3_EccPregColumn), value, dt760_031.EC3_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC3_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC3_EccPregColumn), dt760_031.EC3_EccPregColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC3_Dec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC3_DecColumn), dt760_031.EC3_DecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC3_DecColumn), value, dt760_031.EC3_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC3_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC3_DecColumn), dt760_031.EC3_DecColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC3_ValCiv() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC3_ValCivColumn), dt760_031.EC3_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC3_ValCivColumn), value, dt760_031.EC3_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC3_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC3_ValCivColumn), dt760_031.EC3_ValCivColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC3_ValFis() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC3_ValFisColumn), dt760_031.EC3_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC3_ValFisColumn), value, dt760_031.EC3_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC3_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC3_ValFisColumn), dt760_031.EC3_ValFisColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC3_EccResidua() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC3_EccResiduaColumn), dt760_031.EC3_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC3_EccResiduaColumn), value, dt760_031.EC3_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC3_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC3_EccResiduaColumn), dt760_031.EC3_EccResiduaColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC4_EccPreg() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC4_EccPregColumn), dt760_031.EC4_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC4_EccPregColumn), value, dt760_031.EC4_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC4_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC4_EccPregColumn), dt760_031.EC4_EccPregColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC4_Dec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC4_DecColumn), dt760_031.EC4_DecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC4_DecColumn), value, dt760_031.EC4_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC4_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC4_DecColumn), dt760_031.EC4_DecColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC4_ValCiv() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC4_ValCivColumn), dt760_031.EC4_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC4_ValCivColumn), value, dt760_031.EC4_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC4_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC4_ValCivColumn), dt760_031.EC4_ValCivColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC4_ValFis() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC4_ValFisColumn), dt760_031.EC4_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC4_ValFisColumn), value, dt760_031.EC4_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC4_ValFis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC4_ValFisColumn), dt760_031.EC4_ValFisColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC4_EccResidua() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC4_EccResiduaColumn), dt760_031.EC4_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC4_EccResiduaColumn), value, dt760_031.EC4_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC4_EccResidua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC4_EccResiduaColumn), dt760_031.EC4_EccResiduaColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC5_EccPreg() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC5_EccPregColumn), dt760_031.EC5_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC5_EccPregColumn), value, dt760_031.EC5_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC5_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC5_EccPregColumn), dt760_031.EC5_EccPregColumn.ColumnName, bolNegative)

            End Get
        End Property

        Public Property EC5_Dec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC5_DecColumn), dt760_031.EC5_DecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_031.EC5_DecColumn), value, dt760_031.EC5_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC5_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_031.EC5_DecColumn), dt760_031.EC5_DecColumn.ColumnName, bolNegative)

            End Get
        End Property

    End Class ' fine class _760_031Row

End Class
