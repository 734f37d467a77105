Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property PerdLimit_SIIQ() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimit_SIIQColumn), Me.dt760_005.PerdLimit_SIIQColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdLimit_SIIQColumn), value, Me.dt760_005.PerdLimit_SIIQColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdLimit_SIIQ(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimit_SIIQColumn), Me.dt760_005.PerdLimit_SIIQColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdLimit_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimit_IresColumn), Me.dt760_005.PerdLimit_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdLimit_IresColumn), value, Me.dt760_005.PerdLimit_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdLimit_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimit_IresColumn), Me.dt760_005.PerdLimit_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdLimit_Magg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimit_MaggColumn), Me.dt760_005.PerdLimit_MaggColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdLimit_MaggColumn), value, Me.dt760_005.PerdLimit_MaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdLimit_Magg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimit_MaggColumn), Me.dt760_005.PerdLimit_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdLimit_AddIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimit_AddIresColumn), Me.dt760_005.PerdLimit_AddIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdLimit_AddIresColumn), value, Me.dt760_005.PerdLimit_AddIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdLimit_AddIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimit_AddIresColumn), Me.dt760_005.PerdLimit_AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdLimitB_SIIQ() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimitB_SIIQColumn), Me.dt760_005.PerdLimitB_SIIQColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdLimitB_SIIQColumn), value, Me.dt760_005.PerdLimitB_SIIQColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdLimitB_SIIQ(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimitB_SIIQColumn), Me.dt760_005.PerdLimitB_SIIQColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdLimitB_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimitB_IresColumn), Me.dt760_005.PerdLimitB_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdLimitB_IresColumn), value, Me.dt760_005.PerdLimitB_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdLimitB_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimitB_IresColumn), Me.dt760_005.PerdLimitB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdLimitB_Magg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimitB_MaggColumn), Me.dt760_005.PerdLimitB_MaggColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdLimitB_MaggColumn), value, Me.dt760_005.PerdLimitB_MaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdLimitB_Magg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimitB_MaggColumn), Me.dt760_005.PerdLimitB_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdLimitB_AddIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimitB_AddIresColumn), Me.dt760_005.PerdLimitB_AddIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdLimitB_AddIresColumn), value, Me.dt760_005.PerdLimitB_AddIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdLimitB_AddIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimitB_AddIresColumn), Me.dt760_005.PerdLimitB_AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdPiena_SIIQ() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_SIIQColumn), Me.dt760_005.PerdPiena_SIIQColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdPiena_SIIQColumn), value, Me.dt760_005.PerdPiena_SIIQColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPiena_SIIQ(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_SIIQColumn), Me.dt760_005.PerdPiena_SIIQColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdPiena_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_IresColumn), Me.dt760_005.PerdPiena_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdPiena_IresColumn), value, Me.dt760_005.PerdPiena_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPiena_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_IresColumn), Me.dt760_005.PerdPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdPiena_Magg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_MaggColumn), Me.dt760_005.PerdPiena_MaggColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdPiena_MaggColumn), value, Me.dt760_005.PerdPiena_MaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPiena_Magg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_MaggColumn), Me.dt760_005.PerdPiena_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdPiena_AddIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_AddIresColumn), Me.dt760_005.PerdPiena_AddIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdPiena_AddIresColumn), value, Me.dt760_005.PerdPiena_AddIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPiena_AddIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_AddIresColumn), Me.dt760_005.PerdPiena_AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdPienaB_SIIQ() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPienaB_SIIQColumn), Me.dt760_005.PerdPienaB_SIIQColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdPienaB_SIIQColumn), value, Me.dt760_005.PerdPienaB_SIIQColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPienaB_SIIQ(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPienaB_SIIQColumn), Me.dt760_005.PerdPienaB_SIIQColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdPienaB_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPienaB_IresColumn), Me.dt760_005.PerdPienaB_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdPienaB_IresColumn), value, Me.dt760_005.PerdPienaB_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPienaB_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPienaB_IresColumn), Me.dt760_005.PerdPienaB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdPienaB_Magg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPienaB_MaggColumn), Me.dt760_005.PerdPienaB_MaggColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdPienaB_MaggColumn), value, Me.dt760_005.PerdPienaB_MaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPienaB_Magg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPienaB_MaggColumn), Me.dt760_005.PerdPienaB_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdPienaB_AddIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPienaB_AddIresColumn), Me.dt760_005.PerdPienaB_AddIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdPienaB_AddIresColumn), value, Me.dt760_005.PerdPienaB_AddIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPienaB_AddIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPienaB_AddIresColumn), Me.dt760_005.PerdPienaB_AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S45Cessione() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_005.S45CessioneColumn), Me.dt760_005.S45CessioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_005.S45CessioneColumn), value, Me.dt760_005.S45CessioneColumn.ColumnName)
            End Set
        End Property

        Public Property S45CodFis1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_005.S45CodFis1Column), Me.dt760_005.S45CodFis1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_005.S45CodFis1Column), value, Me.dt760_005.S45CodFis1Column.ColumnName)
            End Set
        End Property

    End Class

End Class
