Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_289
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_289Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property NE14_ImpEstResc6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc6Column), Me.dt760_289.NE14_ImpEstResc6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE14_ImpEstResc6Column), value, Me.dt760_289.NE14_ImpEstResc6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE14_ImpEstResc6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc6Column), Me.dt760_289.NE14_ImpEstResc6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE14_ImpEstResc7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc7Column), Me.dt760_289.NE14_ImpEstResc7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE14_ImpEstResc7Column), value, Me.dt760_289.NE14_ImpEstResc7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE14_ImpEstResc7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc7Column), Me.dt760_289.NE14_ImpEstResc7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE14_ImpEstResc8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc8Column), Me.dt760_289.NE14_ImpEstResc8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE14_ImpEstResc8Column), value, Me.dt760_289.NE14_ImpEstResc8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE14_ImpEstResc8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc8Column), Me.dt760_289.NE14_ImpEstResc8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE14_ImpEstResc9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc9Column), Me.dt760_289.NE14_ImpEstResc9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE14_ImpEstResc9Column), value, Me.dt760_289.NE14_ImpEstResc9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE14_ImpEstResc9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc9Column), Me.dt760_289.NE14_ImpEstResc9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE15_TotNaz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE15_TotNazColumn), Me.dt760_289.NE15_TotNazColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE15_TotNazColumn), value, Me.dt760_289.NE15_TotNazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE15_TotNaz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE15_TotNazColumn), Me.dt760_289.NE15_TotNazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE15_TotEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE15_TotEstColumn), Me.dt760_289.NE15_TotEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE15_TotEstColumn), value, Me.dt760_289.NE15_TotEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE15_TotEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE15_TotEstColumn), Me.dt760_289.NE15_TotEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE15_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE15_CredColumn), Me.dt760_289.NE15_CredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE15_CredColumn), value, Me.dt760_289.NE15_CredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE15_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE15_CredColumn), Me.dt760_289.NE15_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE15_ValRif() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE15_ValRifColumn), Me.dt760_289.NE15_ValRifColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE15_ValRifColumn), value, Me.dt760_289.NE15_ValRifColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE15_ValRif(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE15_ValRifColumn), Me.dt760_289.NE15_ValRifColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE15_QuoImpBranch() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE15_QuoImpBranchColumn), Me.dt760_289.NE15_QuoImpBranchColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE15_QuoImpBranchColumn), value, Me.dt760_289.NE15_QuoImpBranchColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE15_QuoImpBranch(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE15_QuoImpBranchColumn), Me.dt760_289.NE15_QuoImpBranchColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE16_CodEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.NE16_CodEstColumn), Me.dt760_289.NE16_CodEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_289.NE16_CodEstColumn), value, Me.dt760_289.NE16_CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property NE16_Art168ter() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.NE16_Art168terColumn), Me.dt760_289.NE16_Art168terColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_289.NE16_Art168terColumn), value, Me.dt760_289.NE16_Art168terColumn.ColumnName)
            End Set
        End Property

        Public Property NE16_CasiPar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.NE16_CasiParColumn), Me.dt760_289.NE16_CasiParColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_289.NE16_CasiParColumn), value, Me.dt760_289.NE16_CasiParColumn.ColumnName)
            End Set
        End Property

        Public Property NE17_EccImpNazc1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc1Column), Me.dt760_289.NE17_EccImpNazc1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE17_EccImpNazc1Column), value, Me.dt760_289.NE17_EccImpNazc1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE17_EccImpNazc1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc1Column), Me.dt760_289.NE17_EccImpNazc1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE17_EccImpNazc2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc2Column), Me.dt760_289.NE17_EccImpNazc2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE17_EccImpNazc2Column), value, Me.dt760_289.NE17_EccImpNazc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE17_EccImpNazc2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc2Column), Me.dt760_289.NE17_EccImpNazc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE17_EccImpNazc3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc3Column), Me.dt760_289.NE17_EccImpNazc3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE17_EccImpNazc3Column), value, Me.dt760_289.NE17_EccImpNazc3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE17_EccImpNazc3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc3Column), Me.dt760_289.NE17_EccImpNazc3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE17_EccImpNazc4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc4Column), Me.dt760_289.NE17_EccImpNazc4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE17_EccImpNazc4Column), value, Me.dt760_289.NE17_EccImpNazc4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE17_EccImpNazc4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc4Column), Me.dt760_289.NE17_EccImpNazc4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE17_EccImpNazc5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc5Column), Me.dt760_289.NE17_EccImpNazc5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE17_EccImpNazc5Column), value, Me.dt760_289.NE17_EccImpNazc5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE17_EccImpNazc5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc5Column), Me.dt760_289.NE17_EccImpNazc5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE17_EccImpNazc6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc6Column), Me.dt760_289.NE17_EccImpNazc6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE17_EccImpNazc6Column), value, Me.dt760_289.NE17_EccImpNazc6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE17_EccImpNazc6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc6Column), Me.dt760_289.NE17_EccImpNazc6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE17_EccImpNazc7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc7Column), Me.dt760_289.NE17_EccImpNazc7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE17_EccImpNazc7Column), value, Me.dt760_289.NE17_EccImpNazc7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NE17_EccImpNazc7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc7Column), Me.dt760_289.NE17_EccImpNazc7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE17_EccImpNazc8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc8Column), Me.dt760_289.NE17_EccImpNazc8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_289.NE17_EccImpNazc8Column), value, Me.dt760_289.NE17_EccImpNazc8Column.ColumnName)
            End Set
        End Property

    End Class

End Class
