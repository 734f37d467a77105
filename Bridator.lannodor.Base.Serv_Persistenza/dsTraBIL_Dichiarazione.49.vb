Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each amount is exposed twice: this read/write form and a read-only overload taking
        ''' bolNegative. Both read the same column, and this getter passes False, so BIII1 and
        ''' BIII1(False) always return the same value.
        ''' </summary>
        Public Property BIII1() As Long
            Get
                ' Indexing the row by column returns the default row version. While an edit is
                ' open that is the proposed value, otherwise the current one, and reading a
                ' deleted row throws.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1Column), Me.dtBIL_005.BIII1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go only through this setter. The bolNegative overload has no setter, so
                ' the sign option affects reads only and never what is stored.
                Me.SetField(Me(Me.dtBIL_005.BIII1Column), Value, Me.dtBIL_005.BIII1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as BIII1. Only the flag handed to GetFieldlong differs, so any change to the
        ''' column used here must also be made in the read/write form.
        ''' </summary>
        Public ReadOnly Property BIII1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1Column), Me.dtBIL_005.BIII1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same two-form pattern as BIII1, against the Q_BIII1 column.
        ''' </summary>
        Public Property Q_BIII1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII1Column), Me.dtBIL_005.Q_BIII1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.Q_BIII1Column), Value, Me.dtBIL_005.Q_BIII1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_BIII1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII1Column), Me.dtBIL_005.Q_BIII1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII1Incre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1IncreColumn), Me.dtBIL_005.BIII1IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII1IncreColumn), Value, Me.dtBIL_005.BIII1IncreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII1Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1IncreColumn), Me.dtBIL_005.BIII1IncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII1Decre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1DecreColumn), Me.dtBIL_005.BIII1DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII1DecreColumn), Value, Me.dtBIL_005.BIII1DecreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII1Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1DecreColumn), Me.dtBIL_005.BIII1DecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII1Sval() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1SvalColumn), Me.dtBIL_005.BIII1SvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII1SvalColumn), Value, Me.dtBIL_005.BIII1SvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII1Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1SvalColumn), Me.dtBIL_005.BIII1SvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII1Rival() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1RivalColumn), Me.dtBIL_005.BIII1RivalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII1RivalColumn), Value, Me.dtBIL_005.BIII1RivalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII1Rival(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1RivalColumn), Me.dtBIL_005.BIII1RivalColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII1Ricla() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1RiclaColumn), Me.dtBIL_005.BIII1RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII1RiclaColumn), Value, Me.dtBIL_005.BIII1RiclaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII1Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1RiclaColumn), Me.dtBIL_005.BIII1RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII1AltreVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1AltreVarColumn), Me.dtBIL_005.BIII1AltreVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII1AltreVarColumn), Value, Me.dtBIL_005.BIII1AltreVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII1AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1AltreVarColumn), Me.dtBIL_005.BIII1AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotVar is stored in bridator own column. Nothing here derives it from Incre, Decre, Sval,
        ''' Rival, Ricla or AltreVar, so setting those fields leaves this total unchanged until it
        ''' is written explicitly.
        ''' </summary>
        Public Property BIII1TotVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1TotVarColumn), Me.dtBIL_005.BIII1TotVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII1TotVarColumn), Value, Me.dtBIL_005.BIII1TotVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII1TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1TotVarColumn), Me.dtBIL_005.BIII1TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Costo is also a plain stored column, read and written independently of the variation
        ''' fields.
        ''' </summary>
        Public Property BIII1Costo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1CostoColumn), Me.dtBIL_005.BIII1CostoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII1CostoColumn), Value, Me.dtBIL_005.BIII1CostoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII1Costo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1CostoColumn), Me.dtBIL_005.BIII1CostoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RivalTot is an independent column, not a sum computed from BIII1Rival. Setting one does
        ''' not update the other.
        ''' </summary>
        Public Property BIII1RivalTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1RivalTotColumn), Me.dtBIL_005.BIII1RivalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII1RivalTotColumn), Value, Me.dtBIL_005.BIII1RivalTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII1RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1RivalTotColumn), Me.dtBIL_005.BIII1RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Likewise SvalTot is kept separately from BIII1Sval, and both must be written explicitly.
        ''' </summary>
        Public Property BIII1SvalTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1SvalTotColumn), Me.dtBIL_005.BIII1SvalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII1SvalTotColumn), Value, Me.dtBIL_005.BIII1SvalTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII1SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII1SvalTotColumn), Me.dtBIL_005.BIII1SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The BIII3 group exposes value, Q_, Incre, Decre and Sval accessors, built on the same
        ''' read/write plus read-only pattern as BIII1.
        ''' </summary>
        Public Property BIII3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3Column), Me.dtBIL_005.BIII3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII3Column), Value, Me.dtBIL_005.BIII3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3Column), Me.dtBIL_005.BIII3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_BIII3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII3Column), Me.dtBIL_005.Q_BIII3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.Q_BIII3Column), Value, Me.dtBIL_005.Q_BIII3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_BIII3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIII3Column), Me.dtBIL_005.Q_BIII3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII3Incre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3IncreColumn), Me.dtBIL_005.BIII3IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII3IncreColumn), Value, Me.dtBIL_005.BIII3IncreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII3Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3IncreColumn), Me.dtBIL_005.BIII3IncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII3Decre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3DecreColumn), Me.dtBIL_005.BIII3DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII3DecreColumn), Value, Me.dtBIL_005.BIII3DecreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII3Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3DecreColumn), Me.dtBIL_005.BIII3DecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII3Sval() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3SvalColumn), Me.dtBIL_005.BIII3SvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.BIII3SvalColumn), Value, Me.dtBIL_005.BIII3SvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII3Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII3SvalColumn), Me.dtBIL_005.BIII3SvalColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
