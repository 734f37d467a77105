Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
#Region "BOLNEGATIVE"
    '26/03/2009 bolNegative di default impostato a FALSE.
   
#End Region
#Region "x760_029"

    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "DECIMALI"

        Public Property TR_IVRataInt_Com() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IVRataInt_ComColumn), Me.dt760_029.TR_IVRataInt_ComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_IVRataInt_ComColumn), value, Me.dt760_029.TR_IVRataInt_ComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_IVRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IVRataInt_ComColumn), Me.dt760_029.TR_IVRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IVRataTot_Com() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IVRataTot_ComColumn), Me.dt760_029.TR_IVRataTot_ComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_IVRataTot_ComColumn), value, Me.dt760_029.TR_IVRataTot_ComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_IVRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IVRataTot_ComColumn), Me.dt760_029.TR_IVRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_VRata_Com() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_VRata_ComColumn), Me.dt760_029.TR_VRata_ComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_VRata_ComColumn), value, Me.dt760_029.TR_VRata_ComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_VRata_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_VRata_ComColumn), Me.dt760_029.TR_VRata_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_VRataInt_Com() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_VRataInt_ComColumn), Me.dt760_029.TR_VRataInt_ComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_VRataInt_ComColumn), value, Me.dt760_029.TR_VRataInt_ComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_VRataInt_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_VRataInt_ComColumn), Me.dt760_029.TR_VRataInt_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_VRataTot_Com() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_VRataTot_ComColumn), Me.dt760_029.TR_VRataTot_ComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_VRataTot_ComColumn), value, Me.dt760_029.TR_VRataTot_ComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_VRataTot_Com(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_VRataTot_ComColumn), Me.dt760_029.TR_VRataTot_ComColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region
#Region "LONG"

        Public Property TR_ImpRat_Add() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_029.TR_ImpRat_AddColumn), Me.dt760_029.TR_ImpRat_AddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_029.TR_ImpRat_AddColumn), value, Me.dt760_029.TR_ImpRat_AddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_ImpRat_Add(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_029.TR_ImpRat_AddColumn), Me.dt760_029.TR_ImpRat_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "IMPORTI"

        Public Property TR_Rata_Add() As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_029.TR_Rata_AddColumn), Me.dt760_029.TR_Rata_AddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_029.TR_Rata_AddColumn), value, Me.dt760_029.TR_Rata_AddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_Rata_Add(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dt760_029.TR_Rata_AddColumn), Me.dt760_029.TR_Rata_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region
#Region "PERCENTUALI"

        Public Property TR_IIRata_Add() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IIRata_AddColumn), Me.dt760_029.TR_IIRata_AddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_IIRata_AddColumn), value, Me.dt760_029.TR_IIRata_AddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_IIRata_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IIRata_AddColumn), Me.dt760_029.TR_IIRata_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IIRataInt_Add() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IIRataInt_AddColumn), Me.dt760_029.TR_IIRataInt_AddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_IIRataInt_AddColumn), value, Me.dt760_029.TR_IIRataInt_AddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_IIRataInt_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IIRataInt_AddColumn), Me.dt760_029.TR_IIRataInt_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IIRataTot_Add() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IIRataTot_AddColumn), Me.dt760_029.TR_IIRataTot_AddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_IIRataTot_AddColumn), value, Me.dt760_029.TR_IIRataTot_AddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_IIRataTot_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IIRataTot_AddColumn), Me.dt760_029.TR_IIRataTot_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IIIRata_Add() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IIIRata_AddColumn), Me.dt760_029.TR_IIIRata_AddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_IIIRata_AddColumn), value, Me.dt760_029.TR_IIIRata_AddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_IIIRata_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IIIRata_AddColumn), Me.dt760_029.TR_IIIRata_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IIIRataInt_Add() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IIIRataInt_AddColumn), Me.dt760_029.TR_IIIRataInt_AddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_IIIRataInt_AddColumn), value, Me.dt760_029.TR_IIIRataInt_AddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_IIIRataInt_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IIIRataInt_AddColumn), Me.dt760_029.TR_IIIRataInt_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IIIRataTot_Add() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IIIRataTot_AddColumn), Me.dt760_029.TR_IIIRataTot_AddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_IIIRataTot_AddColumn), value, Me.dt760_029.TR_IIIRataTot_AddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_IIIRataTot_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IIIRataTot_AddColumn), Me.dt760_029.TR_IIIRataTot_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IVRata_Add() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IVRata_AddColumn), Me.dt760_029.TR_IVRata_AddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_IVRata_AddColumn), value, Me.dt760_029.TR_IVRata_AddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_IVRata_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IVRata_AddColumn), Me.dt760_029.TR_IVRata_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IVRataInt_Add() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IVRataInt_AddColumn), Me.dt760_029.TR_IVRataInt_AddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_IVRataInt_AddColumn), value, Me.dt760_029.TR_IVRataInt_AddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_IVRataInt_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IVRataInt_AddColumn), Me.dt760_029.TR_IVRataInt_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_IVRataTot_Add() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IVRataTot_AddColumn), Me.dt760_029.TR_IVRataTot_AddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_IVRataTot_AddColumn), value, Me.dt760_029.TR_IVRataTot_AddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_IVRataTot_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_IVRataTot_AddColumn), Me.dt760_029.TR_IVRataTot_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR_VRata_Add() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_VRata_AddColumn), Me.dt760_029.TR_VRata_AddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(Me.dt760_029.TR_VRata_AddColumn), value, Me.dt760_029.TR_VRata_AddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR_VRata_Add(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_029.TR_VRata_AddColumn), Me.dt760_029.TR_VRata_AddColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

#End Region

End Class
