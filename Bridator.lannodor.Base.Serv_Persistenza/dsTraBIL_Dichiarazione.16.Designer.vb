Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore a zero nei record creati in sede di primotrattamento o per effetto di modifiche catastali o di cambiamento denominazione endominio; invariato; valore a zero nell'incorporata
        '''</summary>
        Public Property AVIII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIIColumn), Me.dtBIL_006.AVIIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.AVIIIColumn), value, Me.dtBIL_006.AVIIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AVIII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIIColumn), Me.dtBIL_006.AVIIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore fittizio; invariato; 0
        '''</summary>
        Public Property Q_AVIII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AVIIIColumn), Me.dtBIL_006.Q_AVIIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.Q_AVIIIColumn), value, Me.dtBIL_006.Q_AVIIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_AVIII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AVIIIColumn), Me.dtBIL_006.Q_AVIIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore a zero nei record creati in sede diprimo trattamento o per effetto di modifiche catastali o dicambiamento denominazione dell'ente; invariato; valore a zero nell'incorporata
        '''</summary>
        Public Property AVIIIAttr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIIAttrColumn), Me.dtBIL_006.AVIIIAttrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.AVIIIAttrColumn), value, Me.dtBIL_006.AVIIIAttrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AVIIIAttr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIIAttrColumn), Me.dtBIL_006.AVIIIAttrColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore a zero nei record creati in sede diprimo trattamento o per effetto di modifiche catastali o dicambiamento denominazione dell'ente; invariato; valore a zero nell'incorporata
        '''</summary>
        Public Property AVIIIAltreDest() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIIAltreDestColumn), Me.dtBIL_006.AVIIIAltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.AVIIIAltreDestColumn), value, Me.dtBIL_006.AVIIIAltreDestColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AVIIIAltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIIAltreDestColumn), Me.dtBIL_006.AVIIIAltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore a zero nei record creati in sede diprimo trattamento o per effetto di modifiche catastali o dicambiamento denominazione dell'ente; invariato; valore a zero nell'incorporata
        '''</summary>
        Public Property AVIIIIncre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIIIncreColumn), Me.dtBIL_006.AVIIIIncreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.AVIIIIncreColumn), value, Me.dtBIL_006.AVIIIIncreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AVIIIIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIIIncreColumn), Me.dtBIL_006.AVIIIIncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore a zero nei record creati in sede diprimo trattamento o per effetto di modifiche catastali o dicambiamento denominazione dell'ente; invariato; valore a zero nell'incorporata
        '''</summary>
        Public Property AVIIIDecre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIIDecreColumn), Me.dtBIL_006.AVIIIDecreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.AVIIIDecreColumn), value, Me.dtBIL_006.AVIIIDecreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AVIIIDecre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIIDecreColumn), Me.dtBIL_006.AVIIIDecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore a zero nei record creati in sede diprimo trattamento o per effetto di modifiche catastali o dicambiamento denominazione dell'ente; invariato; valore a zero nell'incorporata
        '''</summary>
        Public Property AVIIIRicla() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIIRiclaColumn), Me.dtBIL_006.AVIIIRiclaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.AVIIIRiclaColumn), value, Me.dtBIL_006.AVIIIRiclaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AVIIIRicla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AVIIIRiclaColumn), Me.dtBIL_006.AVIIIRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''(da dichiarare: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di default: /
        '''</summary>
        Public Property FILLER01() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.FILLER01Column), Me.dtBIL_006.FILLER01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.FILLER01Column), value, Me.dtBIL_006.FILLER01Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.FILLER01Column), Me.dtBIL_006.FILLER01Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore fittizio; invariato; 0
        '''</summary>
        Public Property Q_AIX() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AIXColumn), Me.dtBIL_006.Q_AIXColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.Q_AIXColumn), value, Me.dtBIL_006.Q_AIXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_AIX(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AIXColumn), Me.dtBIL_006.Q_AIXColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore a zero nei record creati in sede diprimo trattamento o per effetto di modifiche catastali o dicambiamento denominazione dell'ente; invariato; valore a zero nell'incorporata
        '''</summary>
        Public Property AIXAttr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXAttrColumn), Me.dtBIL_006.AIXAttrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.AIXAttrColumn), value, Me.dtBIL_006.AIXAttrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AIXAttr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXAttrColumn), Me.dtBIL_006.AIXAttrColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore a zero nei record creati in sede diprimo trattamento o per effetto di modifiche catastali o dicambiamento denominazione dell'ente; invariato; valore a zero nell'incorporata
        '''</summary>
        Public Property AIXAltreDest() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXAltreDestColumn), Me.dtBIL_006.AIXAltreDestColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.AIXAltreDestColumn), value, Me.dtBIL_006.AIXAltreDestColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AIXAltreDest(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXAltreDestColumn), Me.dtBIL_006.AIXAltreDestColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore a zero nei record creati in sede diprimo trattamento o per effetto di modifiche catastali o dicambiamento denominazione dell'ente; invariato; valore a zero nell'incorporata
        '''</summary>
        Public Property AIXIncre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXIncreColumn), Me.dtBIL_006.AIXIncreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.AIXIncreColumn), value, Me.dtBIL_006.AIXIncreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AIXIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXIncreColumn), Me.dtBIL_006.AIXIncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore a zero nei record creati in sede diprimo trattamento o per effetto di modifiche catastali o dicambiamento denominazione dell'ente; invariato; valore a zero nell'incorporata
        '''</summary>
        Public Property AIXDecre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXDecreColumn), Me.dtBIL_006.AIXDecreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.AIXDecreColumn), value, Me.dtBIL_006.AIXDecreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AIXDecre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXDecreColumn), Me.dtBIL_006.AIXDecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore a zero nei record creati in sede diprimo trattamento o per effetto di modifiche catastali o dicambiamento denominazione dell'ente; invariato; valore a zero nell'incorporata
        '''</summary>
        Public Property AIXRicla() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXRiclaColumn), Me.dtBIL_006.AIXRiclaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.AIXRiclaColumn), value, Me.dtBIL_006.AIXRiclaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AIXRicla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AIXRiclaColumn), Me.dtBIL_006.AIXRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore fittizio; invariato; 0
        '''</summary>
        Public Property AX() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AXColumn), Me.dtBIL_006.AXColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.AXColumn), value, Me.dtBIL_006.AXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AX(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AXColumn), Me.dtBIL_006.AXColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore fittizio; invariato; 0
        '''</summary>
        Public Property Q_AX() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AXColumn), Me.dtBIL_006.Q_AXColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.Q_AXColumn), value, Me.dtBIL_006.Q_AXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_AX(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.Q_AXColumn), Me.dtBIL_006.Q_AXColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Attributo (dichiarato: 11 numerico con segno - scritto in carattere)
        '''Valore minimo: /
        '''Valore massimo: /
        '''Valore di defaultt: valore a zero nei record creati in sede diprimo trattamento o per effetto di modifiche catastali o dicambiamento denominazione dell'ente; invariato; valore a zero nell'incorporata
        '''</summary>
        Public Property AXAttr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AXAttrColumn), Me.dtBIL_006.AXAttrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_006.AXAttrColumn), value, Me.dtBIL_006.AXAttrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AXAttr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.AXAttrColumn), Me.dtBIL_006.AXAttrColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
