Option Strict Off
Option Explicit On

Imports System.Data.SqlTypes

Partial Public Class ds760_225
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Classi DataRow "
    Partial Public Class _760_225Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_225 As _760_225DataTable

        Public ReadOnly Property NX94_DaGC(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX94_DaGCColumn), dt760_225.NX94_DaGCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX94_UniDetCons() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX94_UniDetConsColumn), dt760_225.NX94_UniDetConsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(dt760_225.NX94_UniDetConsColumn), Value, dt760_225.NX94_UniDetConsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX94_UniDetCons(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX94_UniDetConsColumn), dt760_225.NX94_UniDetConsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX94_UniDet() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX94_UniDetColumn), dt760_225.NX94_UniDetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(dt760_225.NX94_UniDetColumn), Value, dt760_225.NX94_UniDetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX94_UniDet(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX94_UniDetColumn), dt760_225.NX94_UniDetColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX94_TotUniDet() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX94_TotUniDetColumn), dt760_225.NX94_TotUniDetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(dt760_225.NX94_TotUniDetColumn), Value, dt760_225.NX94_TotUniDetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX94_TotUniDet(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX94_TotUniDetColumn), dt760_225.NX94_TotUniDetColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumSezI_Cons() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezI_ConsColumn), dt760_225.NumSezI_ConsColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezI_ConsColumn), Value, dt760_225.NumSezI_ConsColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezII() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezIIColumn), dt760_225.NumSezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezIIColumn), Value, dt760_225.NumSezIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezIII() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezIIIColumn), dt760_225.NumSezIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezIIIColumn), Value, dt760_225.NumSezIIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezIV() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezIVColumn), dt760_225.NumSezIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezIVColumn), Value, dt760_225.NumSezIVColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezV() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezVColumn), dt760_225.NumSezVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezVColumn), Value, dt760_225.NumSezVColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezVI() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezVIColumn), dt760_225.NumSezVIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezVIColumn), Value, dt760_225.NumSezVIColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezVII() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezVIIColumn), dt760_225.NumSezVIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezVIIColumn), Value, dt760_225.NumSezVIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezVIII() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezVIIIColumn), dt760_225.NumSezVIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezVIIIColumn), Value, dt760_225.NumSezVIIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezIX() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezIXColumn), dt760_225.NumSezIXColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezIXColumn), Value, dt760_225.NumSezIXColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezXA() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezXAColumn), dt760_225.NumSezXAColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezXAColumn), Value, dt760_225.NumSezXAColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezXB() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezXBColumn), dt760_225.NumSezXBColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezXBColumn), Value, dt760_225.NumSezXBColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezXI() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezXIColumn), dt760_225.NumSezXIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezXIColumn), Value, dt760_225.NumSezXIColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezXII() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezXIIColumn), dt760_225.NumSezXIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezXIIColumn), Value, dt760_225.NumSezXIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezXIII() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezXIIIColumn), dt760_225.NumSezXIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezXIIIColumn), Value, dt760_225.NumSezXIIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezXIV() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_225.NumSezXIVColumn), dt760_225.NumSezXIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt760_225.NumSezXIVColumn), Value, dt760_225.NumSezXIVColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaDati() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_225.ForzaDatiColumn), dt760_225.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt760_225.ForzaDatiColumn), Value, dt760_225.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        Public Property NX56GN21() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX56GN21Column), dt760_225.NX56GN21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(dt760_225.NX56GN21Column), Value, dt760_225.NX56GN21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX56GN21(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX56GN21Column), dt760_225.NX56GN21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX56GC21() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX56GC21Column), dt760_225.NX56GC21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(dt760_225.NX56GC21Column), Value, dt760_225.NX56GC21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX56GC21(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX56GC21Column), dt760_225.NX56GC21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX56Totale() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX56TotaleColumn), dt760_225.NX56TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(dt760_225.NX56TotaleColumn), Value, dt760_225.NX56TotaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX56Totale(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX56TotaleColumn), dt760_225.NX56TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX1_ErogDaGN_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX1_ErogDaGN_IresColumn), dt760_225.NX1_ErogDaGN_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(dt760_225.NX1_ErogDaGN_IresColumn), Value, dt760_225.NX1_ErogDaGN_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX1_ErogDaGN_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX1_ErogDaGN_IresColumn), dt760_225.NX1_ErogDaGN_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX1_ErogDaGC_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX1_ErogDaGC_IresColumn), dt760_225.NX1_ErogDaGC_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(dt760_225.NX1_ErogDaGC_IresColumn), Value, dt760_225.NX1_ErogDaGC_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX1_ErogDaGC_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.NX1_ErogDaGC_IresColumn), dt760_225.NX1_ErogDaGC_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SezI_TotErog_Ires() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_225.SezI_TotErog_IresColumn), dt760_225.SezI_TotErog_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(dt760_225.SezI_TotErog_IresColumn), Value, dt760_225.SezI_TotErog_IresColumn.ColumnName)
            End Set
        End Property


    End Class

#End Region

End Class
