Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Partial Class Extensions"

    Partial Public Class _760_178Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Class Extensions"

#End Region

#Region "Property S83ADedAceAttribuito"
        Public ReadOnly Property S83ADedAceAttribuito(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S83ADedAceAttribuitoColumn), Me.dt760_178.S83ADedAceAttribuitoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S83ADedAceCompensato"
        Public Property S83ADedAceCompensato() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S83ADedAceCompensatoColumn), Me.dt760_178.S83ADedAceCompensatoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S83ADedAceCompensatoColumn), value, Me.dt760_178.S83ADedAceCompensatoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S83ADedAceCompensato(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S83ADedAceCompensatoColumn), Me.dt760_178.S83ADedAceCompensatoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S83ADedAceCeduto"
        Public Property S83ADedAceCeduto() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S83ADedAceCedutoColumn), Me.dt760_178.S83ADedAceCedutoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S83ADedAceCedutoColumn), value, Me.dt760_178.S83ADedAceCedutoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S83ADedAceCeduto(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S83ADedAceCedutoColumn), Me.dt760_178.S83ADedAceCedutoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S83ADedAceRimborso"
        Public Property S83ADedAceRimborso() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S83ADedAceRimborsoColumn), Me.dt760_178.S83ADedAceRimborsoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S83ADedAceRimborsoColumn), value, Me.dt760_178.S83ADedAceRimborsoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S83ADedAceRimborso(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S83ADedAceRimborsoColumn), Me.dt760_178.S83ADedAceRimborsoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S83ADedAceImpBen"
        Public Property S83ADedAceImpBen() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S83ADedAceImpBenColumn), Me.dt760_178.S83ADedAceImpBenColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S83ADedAceImpBenColumn), value, Me.dt760_178.S83ADedAceImpBenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S83ADedAceImpBen(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S83ADedAceImpBenColumn), Me.dt760_178.S83ADedAceImpBenColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S83ADedAceResiduo"
        Public Property S83ADedAceResiduo() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S83ADedAceResiduoColumn), Me.dt760_178.S83ADedAceResiduoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S83ADedAceResiduoColumn), value, Me.dt760_178.S83ADedAceResiduoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S83ADedAceResiduo(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S83ADedAceResiduoColumn), Me.dt760_178.S83ADedAceResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S83ADedAceRiversato"
        Public Property S83ADedAceRiversato() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S83ADedAceRiversatoColumn), Me.dt760_178.S83ADedAceRiversatoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S83ADedAceRiversatoColumn), value, Me.dt760_178.S83ADedAceRiversatoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S83ADedAceRiversato(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S83ADedAceRiversatoColumn), Me.dt760_178.S83ADedAceRiversatoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S401Obbiettivo"
        Public Property S401Obbiettivo() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_178.S401ObbiettivoColumn), Me.dt760_178.S401ObbiettivoColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(Me.dt760_178.S401ObbiettivoColumn), value, Me.dt760_178.S401ObbiettivoColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Property S401Ass_ImprUnica"
        Public Property S401Ass_ImprUnica() As String
            Get
                Return GetFieldString(Me(Me.dt760_178.S401Ass_ImprUnicaColumn), Me.dt760_178.S401Ass_ImprUnicaColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt760_178.S401Ass_ImprUnicaColumn), value, Me.dt760_178.S401Ass_ImprUnicaColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Property S521Tipo"
        Public Property S521Tipo() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_178.S521TipoColumn), Me.dt760_178.S521TipoColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(Me.dt760_178.S521TipoColumn), value, Me.dt760_178.S521TipoColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Property S521TotaleSpesa"
        Public Property S521TotaleSpesa() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S521TotaleSpesaColumn), Me.dt760_178.S521TotaleSpesaColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S521TotaleSpesaColumn), value, Me.dt760_178.S521TotaleSpesaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S521TotaleSpesa(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S521TotaleSpesaColumn), Me.dt760_178.S521TotaleSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S521SpesaSost"
        Public Property S521SpesaSost() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S521SpesaSostColumn), Me.dt760_178.S521SpesaSostColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S521SpesaSostColumn), value, Me.dt760_178.S521SpesaSostColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S521SpesaSost(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S521SpesaSostColumn), Me.dt760_178.S521SpesaSostColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S521Detrazione"
        Public Property S521Detrazione() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S521DetrazioneColumn), Me.dt760_178.S521DetrazioneColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S521DetrazioneColumn), value, Me.dt760_178.S521DetrazioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S521Detrazione(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S521DetrazioneColumn), Me.dt760_178.S521DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S521ImpRata"
        Public Property S521ImpRata() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S521ImpRataColumn), Me.dt760_178.S521ImpRataColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S521ImpRataColumn), value, Me.dt760_178.S521ImpRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S521ImpRata(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S521ImpRataColumn), Me.dt760_178.S521ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S522Tipo"
        Public Property S522Tipo() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_178.S522TipoColumn), Me.dt760_178.S522TipoColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(Me.dt760_178.S522TipoColumn), value, Me.dt760_178.S522TipoColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "Property S522TotaleSpesa"
        Public Property S522TotaleSpesa() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S522TotaleSpesaColumn), Me.dt760_178.S522TotaleSpesaColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S522TotaleSpesaColumn), value, Me.dt760_178.S522TotaleSpesaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S522TotaleSpesa(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S522TotaleSpesaColumn), Me.dt760_178.S522TotaleSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S522SpesaSost"
        Public Property S522SpesaSost() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S522SpesaSostColumn), Me.dt760_178.S522SpesaSostColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S522SpesaSostColumn), value, Me.dt760_178.S522SpesaSostColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S522SpesaSost(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S522SpesaSostColumn), Me.dt760_178.S522SpesaSostColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S522Detrazione"
        Public Property S522Detrazione() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S522DetrazioneColumn), Me.dt760_178.S522DetrazioneColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S522DetrazioneColumn), value, Me.dt760_178.S522DetrazioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S522Detrazione(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S522DetrazioneColumn), Me.dt760_178.S522DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S522ImpRata"
        Public Property S522ImpRata() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S522ImpRataColumn), Me.dt760_178.S522ImpRataColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S522ImpRataColumn), value, Me.dt760_178.S522ImpRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S522ImpRata(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S522ImpRataColumn), Me.dt760_178.S522ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S523TotaleDetr"
        Public Property S523TotaleDetr() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S523TotaleDetrColumn), Me.dt760_178.S523TotaleDetrColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S523TotaleDetrColumn), value, Me.dt760_178.S523TotaleDetrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S523TotaleDetr(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S523TotaleDetrColumn), Me.dt760_178.S523TotaleDetrColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Property S530Beni"
        Public Property S530Beni() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_178.S530BeniColumn), Me.dt760_178.S530BeniColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt760_178.S530BeniColumn), value, Me.dt760_178.S530BeniColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region

End Class
