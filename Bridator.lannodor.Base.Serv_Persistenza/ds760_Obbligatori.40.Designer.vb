Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property DirAnnuoTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.DirAnnuoTotColumn), Me.dt760_032.DirAnnuoTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PercMagg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.PercMaggColumn), Me.dt760_032.PercMaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.PercMaggColumn), Value, Me.dt760_032.PercMaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PercMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.PercMaggColumn), Me.dt760_032.PercMaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpMagg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpMaggColumn), Me.dt760_032.ImpMaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpMaggColumn), Value, Me.dt760_032.ImpMaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpMaggColumn), Me.dt760_032.ImpMaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DirCamVersSede() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.DirCamVersSedeColumn), Me.dt760_032.DirCamVersSedeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.DirCamVersSedeColumn), Value, Me.dt760_032.DirCamVersSedeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DirCamVersSede(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.DirCamVersSedeColumn), Me.dt760_032.DirCamVersSedeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DirCamAnnoRif() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_032.DirCamAnnoRifColumn), Me.dt760_032.DirCamAnnoRifColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_032.DirCamAnnoRifColumn), Value, Me.dt760_032.DirCamAnnoRifColumn.ColumnName)
            End Set
        End Property

        Public Property NumUniLoc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_032.NumUniLocColumn), Me.dt760_032.NumUniLocColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_032.NumUniLocColumn), Value, Me.dt760_032.NumUniLocColumn.ColumnName)
            End Set
        End Property

        Public Property DirCamDovLoc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.DirCamDovLocColumn), Me.dt760_032.DirCamDovLocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.DirCamDovLocColumn), Value, Me.dt760_032.DirCamDovLocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DirCamDovLoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.DirCamDovLocColumn), Me.dt760_032.DirCamDovLocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Irap_Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_CredColumn), Me.dt760_032.Irap_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Irap_CredColumn), Value, Me.dt760_032.Irap_CredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Irap_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_CredColumn), Me.dt760_032.Irap_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Irap_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_RimbColumn), Me.dt760_032.Irap_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Irap_RimbColumn), Value, Me.dt760_032.Irap_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Irap_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_RimbColumn), Me.dt760_032.Irap_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Irap_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_CompColumn), Me.dt760_032.Irap_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Irap_CompColumn), Value, Me.dt760_032.Irap_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Irap_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_CompColumn), Me.dt760_032.Irap_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Irap_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_EccColumn), Me.dt760_032.Irap_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Irap_EccColumn), Value, Me.dt760_032.Irap_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Irap_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_EccColumn), Me.dt760_032.Irap_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Irap_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_CredTraColumn), Me.dt760_032.Irap_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_032.Irap_CredTraColumn), Value, Me.dt760_032.Irap_CredTraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Irap_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_CredTraColumn), Me.dt760_032.Irap_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SalIrpegP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIrpegPColumn), Me.dt760_032.SalIrpegPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.SalIrpegPColumn), Value, Me.dt760_032.SalIrpegPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalIrpegP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIrpegPColumn), Me.dt760_032.SalIrpegPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SalIrapP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIrapPColumn), Me.dt760_032.SalIrapPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.SalIrapPColumn), Value, Me.dt760_032.SalIrapPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalIrapP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIrapPColumn), Me.dt760_032.SalIrapPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac1IrpegP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IrpegPColumn), Me.dt760_032.Ac1IrpegPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac1IrpegPColumn), Value, Me.dt760_032.Ac1IrpegPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1IrpegP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IrpegPColumn), Me.dt760_032.Ac1IrpegPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac1IrapP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IrapPColumn), Me.dt760_032.Ac1IrapPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac1IrapPColumn), Value, Me.dt760_032.Ac1IrapPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1IrapP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IrapPColumn), Me.dt760_032.Ac1IrapPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSosQ62SaldoP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62SaldoPColumn), Me.dt760_032.ImpSosQ62SaldoPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSosQ62SaldoPColumn), Value, Me.dt760_032.ImpSosQ62SaldoPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQ62SaldoP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62SaldoPColumn), Me.dt760_032.ImpSosQ62SaldoPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSosQ62IAccP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62IAccPColumn), Me.dt760_032.ImpSosQ62IAccPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSosQ62IAccPColumn), Value, Me.dt760_032.ImpSosQ62IAccPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQ62IAccP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62IAccPColumn), Me.dt760_032.ImpSosQ62IAccPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltreImpIAccP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.AltreImpIAccPColumn), Me.dt760_032.AltreImpIAccPColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_032.AltreImpIAccPColumn), Value, Me.dt760_032.AltreImpIAccPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreImpIAccP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.AltreImpIAccPColumn), Me.dt760_032.AltreImpIAccPColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
