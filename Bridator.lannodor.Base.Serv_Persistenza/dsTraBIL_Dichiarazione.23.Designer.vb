Option Strict Off
Option Explicit On

Imports System

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_008Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property DiffAntIRAP_C() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.DiffAntIRAP_CColumn), dtBIL_008.DiffAntIRAP_CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.DiffAntIRAP_CColumn), value, dtBIL_008.DiffAntIRAP_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffAntIRAP_C(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.DiffAntIRAP_CColumn), dtBIL_008.DiffAntIRAP_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccDiffIRAP_P() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AccDiffIRAP_PColumn), dtBIL_008.AccDiffIRAP_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.AccDiffIRAP_PColumn), value, dtBIL_008.AccDiffIRAP_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccDiffIRAP_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AccDiffIRAP_PColumn), dtBIL_008.AccDiffIRAP_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccDiffIRAP_C() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AccDiffIRAP_CColumn), dtBIL_008.AccDiffIRAP_CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.AccDiffIRAP_CColumn), value, dtBIL_008.AccDiffIRAP_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccDiffIRAP_C(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AccDiffIRAP_CColumn), dtBIL_008.AccDiffIRAP_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RivDiffIRAP_P() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.RivDiffIRAP_PColumn), dtBIL_008.RivDiffIRAP_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.RivDiffIRAP_PColumn), value, dtBIL_008.RivDiffIRAP_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RivDiffIRAP_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.RivDiffIRAP_PColumn), dtBIL_008.RivDiffIRAP_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RivDiffIRAP_C() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.RivDiffIRAP_CColumn), dtBIL_008.RivDiffIRAP_CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.RivDiffIRAP_CColumn), value, dtBIL_008.RivDiffIRAP_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RivDiffIRAP_C(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.RivDiffIRAP_CColumn), dtBIL_008.RivDiffIRAP_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccDiffIRAP_P() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccDiffIRAP_PColumn), dtBIL_008.EccDiffIRAP_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.EccDiffIRAP_PColumn), value, dtBIL_008.EccDiffIRAP_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccDiffIRAP_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccDiffIRAP_PColumn), dtBIL_008.EccDiffIRAP_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccDiffIRAP_C() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccDiffIRAP_CColumn), dtBIL_008.EccDiffIRAP_CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.EccDiffIRAP_CColumn), value, dtBIL_008.EccDiffIRAP_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccDiffIRAP_C(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccDiffIRAP_CColumn), dtBIL_008.EccDiffIRAP_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccRivDiffIRAP_P() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccRivDiffIRAP_PColumn), dtBIL_008.EccRivDiffIRAP_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.EccRivDiffIRAP_PColumn), value, dtBIL_008.EccRivDiffIRAP_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccRivDiffIRAP_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccRivDiffIRAP_PColumn), dtBIL_008.EccRivDiffIRAP_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccRivDiffIRAP_C() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccRivDiffIRAP_CColumn), dtBIL_008.EccRivDiffIRAP_CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.EccRivDiffIRAP_CColumn), value, dtBIL_008.EccRivDiffIRAP_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccRivDiffIRAP_C(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccRivDiffIRAP_CColumn), dtBIL_008.EccRivDiffIRAP_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiffIRAPPrec_P() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.DiffIRAPPrec_PColumn), dtBIL_008.DiffIRAPPrec_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.DiffIRAPPrec_PColumn), value, dtBIL_008.DiffIRAPPrec_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffIRAPPrec_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.DiffIRAPPrec_PColumn), dtBIL_008.DiffIRAPPrec_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiffIRAPPrec_C() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.DiffIRAPPrec_CColumn), dtBIL_008.DiffIRAPPrec_CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.DiffIRAPPrec_CColumn), value, dtBIL_008.DiffIRAPPrec_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffIRAPPrec_C(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.DiffIRAPPrec_CColumn), dtBIL_008.DiffIRAPPrec_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccAntIRAP_P() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AccAntIRAP_PColumn), dtBIL_008.AccAntIRAP_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.AccAntIRAP_PColumn), value, dtBIL_008.AccAntIRAP_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccAntIRAP_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AccAntIRAP_PColumn), dtBIL_008.AccAntIRAP_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccAntIRAP_C() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AccAntIRAP_CColumn), dtBIL_008.AccAntIRAP_CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.AccAntIRAP_CColumn), value, dtBIL_008.AccAntIRAP_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccAntIRAP_C(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AccAntIRAP_CColumn), dtBIL_008.AccAntIRAP_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RivAntIRAP_P() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.RivAntIRAP_PColumn), dtBIL_008.RivAntIRAP_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.RivAntIRAP_PColumn), value, dtBIL_008.RivAntIRAP_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RivAntIRAP_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.RivAntIRAP_PColumn), dtBIL_008.RivAntIRAP_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RivAntIRAP_C() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.RivAntIRAP_CColumn), dtBIL_008.RivAntIRAP_CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.RivAntIRAP_CColumn), value, dtBIL_008.RivAntIRAP_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RivAntIRAP_C(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.RivAntIRAP_CColumn), dtBIL_008.RivAntIRAP_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccAntIRAP_P() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccAntIRAP_PColumn), dtBIL_008.EccAntIRAP_PColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_008.EccAntIRAP_PColumn), value, dtBIL_008.EccAntIRAP_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccAntIRAP_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.EccAntIRAP_PColumn), dtBIL_008.EccAntIRAP_PColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
