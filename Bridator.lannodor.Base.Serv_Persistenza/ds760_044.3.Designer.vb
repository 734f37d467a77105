Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_044
    Inherits DataSetBase
    Partial Public Class _760_044Row
        Inherits DataRowBase

        Public Property CanoniLocFinanziaria() As Long
            Get
                Return GetFieldlong(Me(dt760_044.CanoniLocFinanziariaColumn), dt760_044.CanoniLocFinanziariaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.CanoniLocFinanziariaColumn), value, dt760_044.CanoniLocFinanziariaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CanoniLocFinanziaria(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.CanoniLocFinanziariaColumn), dt760_044.CanoniLocFinanziariaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DedForfRicaviG2() As Long
            Get
                Return GetFieldlong(Me(dt760_044.DedForfRicaviG2Column), dt760_044.DedForfRicaviG2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.DedForfRicaviG2Column), value, dt760_044.DedForfRicaviG2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedForfRicaviG2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.DedForfRicaviG2Column), dt760_044.DedForfRicaviG2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property DedForfRicaviG4() As Long
            Get
                Return GetFieldlong(Me(dt760_044.DedForfRicaviG4Column), dt760_044.DedForfRicaviG4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.DedForfRicaviG4Column), value, dt760_044.DedForfRicaviG4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedForfRicaviG4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.DedForfRicaviG4Column), dt760_044.DedForfRicaviG4Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property TotDedForfRicavi() As Long
            Get
                Return GetFieldlong(Me(dt760_044.TotDedForfRicaviColumn), dt760_044.TotDedForfRicaviColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.TotDedForfRicaviColumn), value, dt760_044.TotDedForfRicaviColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDedForfRicavi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.TotDedForfRicaviColumn), dt760_044.TotDedForfRicaviColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property CostiGodiTerzi() As Long
            Get
                Return GetFieldlong(Me(dt760_044.CostiGodiTerziColumn), dt760_044.CostiGodiTerziColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.CostiGodiTerziColumn), value, dt760_044.CostiGodiTerziColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiGodiTerzi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.CostiGodiTerziColumn), dt760_044.CostiGodiTerziColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property CanoniImmobili() As Long
            Get
                Return GetFieldlong(Me(dt760_044.CanoniImmobiliColumn), dt760_044.CanoniImmobiliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.CanoniImmobiliColumn), value, dt760_044.CanoniImmobiliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CanoniImmobili(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.CanoniImmobiliColumn), dt760_044.CanoniImmobiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BeniLocNoFin() As Long
            Get
                Return GetFieldlong(Me(dt760_044.BeniLocNoFinColumn), dt760_044.BeniLocNoFinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.BeniLocNoFinColumn), value, dt760_044.BeniLocNoFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BeniLocNoFin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.BeniLocNoFinColumn), dt760_044.BeniLocNoFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MinusvOrd() As Long
            Get
                Return GetFieldlong(Me(dt760_044.MinusvOrdColumn), dt760_044.MinusvOrdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.MinusvOrdColumn), value, dt760_044.MinusvOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MinusvOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.MinusvOrdColumn), dt760_044.MinusvOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MinusvCessPart() As Long
            Get
                Return GetFieldlong(Me(dt760_044.MinusvCessPartColumn), dt760_044.MinusvCessPartColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.MinusvCessPartColumn), value, dt760_044.MinusvCessPartColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MinusvCessPart(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.MinusvCessPartColumn), dt760_044.MinusvCessPartColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property SpesePiuEs() As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpesePiuEsColumn), dt760_044.SpesePiuEsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.SpesePiuEsColumn), value, dt760_044.SpesePiuEsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesePiuEs(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpesePiuEsColumn), dt760_044.SpesePiuEsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltreSpPiuEsDed() As Long
            Get
                Return GetFieldlong(Me(dt760_044.AltreSpPiuEsDedColumn), dt760_044.AltreSpPiuEsDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.AltreSpPiuEsDedColumn), value, dt760_044.AltreSpPiuEsDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreSpPiuEsDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.AltreSpPiuEsDedColumn), dt760_044.AltreSpPiuEsDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeRappDed100() As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpeRappDed100Column), dt760_044.SpeRappDed100Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.SpeRappDed100Column), value, dt760_044.SpeRappDed100Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeRappDed100(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpeRappDed100Column), dt760_044.SpeRappDed100Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeDedParziale() As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpeDedParzialeColumn), dt760_044.SpeDedParzialeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.SpeDedParzialeColumn), value, dt760_044.SpeDedParzialeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeDedParziale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpeDedParzialeColumn), dt760_044.SpeDedParzialeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeDedParziale75() As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpeDedParziale75Column), dt760_044.SpeDedParziale75Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.SpeDedParziale75Column), value, dt760_044.SpeDedParziale75Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeDedParziale75(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpeDedParziale75Column), dt760_044.SpeDedParziale75Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RicGestCaratt() As Long
            Get
                Return GetFieldlong(Me(dt760_044.RicGestCarattColumn), dt760_044.RicGestCarattColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.RicGestCarattColumn), value, dt760_044.RicGestCarattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RicGestCaratt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.RicGestCarattColumn), dt760_044.RicGestCarattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RapprLimDed() As Long
            Get
                Return GetFieldlong(Me(dt760_044.RapprLimDedColumn), dt760_044.RapprLimDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.RapprLimDedColumn), value, dt760_044.RapprLimDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RapprLimDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.RapprLimDedColumn), dt760_044.RapprLimDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeseNewCostDed() As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpeseNewCostDedColumn), dt760_044.SpeseNewCostDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.SpeseNewCostDedColumn), value, dt760_044.SpeseNewCostDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseNewCostDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpeseNewCostDedColumn), dt760_044.SpeseNewCostDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SpeAlb() As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpeAlbColumn), dt760_044.SpeAlbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.SpeAlbColumn), value, dt760_044.SpeAlbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeAlb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpeAlbColumn), dt760_044.SpeAlbColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SpeAlbDed() As Long
            Get
                Return GetFieldlong(Me(dt760_044.SpeAlbDedColumn), dt760_044.SpeAlbDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt760_044.SpeAlbDedColumn), value, dt760_044.SpeAlbDedColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
