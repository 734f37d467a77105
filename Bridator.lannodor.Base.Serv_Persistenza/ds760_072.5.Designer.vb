Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_072

    Inherits DataSetBase



    Partial Public Class _760_072Row

        Inherits DataRowBase

        Private dt760_072 As _760_072DataTable


#Region "VarDivAum "
        '''<summary>
        '''VarDivAum 
        '''</summary>
        Public Overloads Property VarDivAum() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarDivAumColumn), Me.dt760_072.VarDivAumColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarDivAumColumn), value, Me.dt760_072.VarDivAumColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarDivAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarDivAumColumn), Me.dt760_072.VarDivAumColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "NoROLFiscAum "
        '''<summary>
        '''NoROLFiscAum 
        '''</summary>
        Public Overloads Property NoROLFiscAum() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.NoROLFiscAumColumn), Me.dt760_072.NoROLFiscAumColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.NoROLFiscAumColumn), value, Me.dt760_072.NoROLFiscAumColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property NoROLFiscAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.NoROLFiscAumColumn), Me.dt760_072.NoROLFiscAumColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "QuoLeaseBk_03 "
        '''<summary>
        '''QuoLeaseBk_03 
        '''</summary>
        Public Overloads Property QuoLeaseBk_03() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.QuoLeaseBk_03Column), Me.dt760_072.QuoLeaseBk_03Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.QuoLeaseBk_03Column), value, Me.dt760_072.QuoLeaseBk_03Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property QuoLeaseBk_03(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.QuoLeaseBk_03Column), Me.dt760_072.QuoLeaseBk_03Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "QuoPlusvCess "
        '''<summary>
        '''QuoPlusvCess 
        '''</summary>
        Public Overloads Property QuoPlusvCess() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.QuoPlusvCessColumn), Me.dt760_072.QuoPlusvCessColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.QuoPlusvCessColumn), value, Me.dt760_072.QuoPlusvCessColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property QuoPlusvCess(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.QuoPlusvCessColumn), Me.dt760_072.QuoPlusvCessColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "AltriEsPrec "
        '''<summary>
        '''AltriEsPrec 
        '''</summary>
        Public Overloads Property AltriEsPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.AltriEsPrecColumn), Me.dt760_072.AltriEsPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.AltriEsPrecColumn), value, Me.dt760_072.AltriEsPrecColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property AltriEsPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.AltriEsPrecColumn), Me.dt760_072.AltriEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "Aum_RidCoopFlag "
        '''<summary>
        '''Aum_RidCoopFlag 
        '''</summary>
        Public Property Aum_RidCoopFlag() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_072.Aum_RidCoopFlagColumn), Me.dt760_072.Aum_RidCoopFlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_072.Aum_RidCoopFlagColumn), value, Me.dt760_072.Aum_RidCoopFlagColumn.ColumnName)
            End Set
        End Property
#End Region


#Region "Aum_RidSommaAlgCoop "
        '''<summary>
        '''Aum_RidSommaAlgCoop 
        '''</summary>
        Public Overloads Property Aum_RidSommaAlgCoop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.Aum_RidSommaAlgCoopColumn), Me.dt760_072.Aum_RidSommaAlgCoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.Aum_RidSommaAlgCoopColumn), value, Me.dt760_072.Aum_RidSommaAlgCoopColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Aum_RidSommaAlgCoop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.Aum_RidSommaAlgCoopColumn), Me.dt760_072.Aum_RidSommaAlgCoopColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "ReddImpCoop "
        '''<summary>
        '''ReddImpCoop 
        '''</summary>
        Public Overloads Property ReddImpCoop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.ReddImpCoopColumn), Me.dt760_072.ReddImpCoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.ReddImpCoopColumn), value, Me.dt760_072.ReddImpCoopColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ReddImpCoop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.ReddImpCoopColumn), Me.dt760_072.ReddImpCoopColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "SterilCoopAum "
        '''<summary>
        '''SterilCoopAum 
        '''</summary>
        Public Overloads Property SterilCoopAum() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.SterilCoopAumColumn), Me.dt760_072.SterilCoopAumColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.SterilCoopAumColumn), value, Me.dt760_072.SterilCoopAumColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SterilCoopAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.SterilCoopAumColumn), Me.dt760_072.SterilCoopAumColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "DaAltAProspettoL "
        '''<summary>
        '''DaAltAProspettoL 
        '''</summary>
        Public Overloads Property DaAltAProspettoL() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.DaAltAProspettoLColumn), Me.dt760_072.DaAltAProspettoLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.DaAltAProspettoLColumn), value, Me.dt760_072.DaAltAProspettoLColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property DaAltAProspettoL(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.DaAltAProspettoLColumn), Me.dt760_072.DaAltAProspettoLColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "SpeTrasfContab "
        '''<summary>
        '''SpeTrasfContab 
        '''</summary>
        Public Overloads Property SpeTrasfContab() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.SpeTrasfContabColumn), Me.dt760_072.SpeTrasfContabColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.SpeTrasfContabColumn), value, Me.dt760_072.SpeTrasfContabColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpeTrasfContab(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.SpeTrasfContabColumn), Me.dt760_072.SpeTrasfContabColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "SpeTrasfArt95c4 "
        '''<summary>
        '''SpeTrasfArt95c4 
        '''</summary>
        Public Overloads Property SpeTrasfArt95c4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.SpeTrasfArt95c4Column), Me.dt760_072.SpeTrasfArt95c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.SpeTrasfArt95c4Column), value, Me.dt760_072.SpeTrasfArt95c4Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpeTrasfArt95c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.SpeTrasfArt95c4Column), Me.dt760_072.SpeTrasfArt95c4Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "VarAumCod01 "
        '''<summary>
        '''VarAumCod01 
        '''</summary>
        Public Property VarAumCod01() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod01Column), Me.dt760_072.VarAumCod01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod01Column), value, Me.dt760_072.VarAumCod01Column.ColumnName)
            End Set
        End Property

#End Region


#Region "VarAumVal01 "
        '''<summary>
        '''VarAumVal01 
        '''</summary>
        Public Overloads Property VarAumVal01() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal01Column), Me.dt760_072.VarAumVal01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal01Column), value, Me.dt760_072.VarAumVal01Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarAumVal01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal01Column), Me.dt760_072.VarAumVal01Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "VarAumCod03 "
        '''<summary>
        '''VarAumCod03 
        '''</summary>
        Public Property VarAumCod03() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod03Column), Me.dt760_072.VarAumCod03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod03Column), value, Me.dt760_072.VarAumCod03Column.ColumnName)
            End Set
        End Property

#End Region


#Region "VarAumVal03 "
        '''<summary>
        '''VarAumVal03 
        '''</summary>
        Public Overloads Property VarAumVal03() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal03Column), Me.dt760_072.VarAumVal03Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal03Column), value, Me.dt760_072.VarAumVal03Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarAumVal03(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal03Column), Me.dt760_072.VarAumVal03Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "VarAumCod04 "
        '''<summary>
        '''VarAumCod04 
        '''</summary>
        Public Property VarAumCod04() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod04Column), Me.dt760_072.VarAumCod04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod04Column), value, Me.dt760_072.VarAumCod04Column.ColumnName)
            End Set
        End Property

#End Region


#Region "VarAumVal04 "
        '''<summary>
        '''VarAumVal04 
        '''</summary>
        Public Overloads Property VarAumVal04() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal04Column), Me.dt760_072.VarAumVal04Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal04Column), value, Me.dt760_072.VarAumVal04Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarAumVal04(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal04Column), Me.dt760_072.VarAumVal04Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "VarAumCod05 "
        '''<summary>
        '''VarAumCod05 
        '''</summary>
        Public Property VarAumCod05() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod05Column), Me.dt760_072.VarAumCod05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod05Column), value, Me.dt760_072.VarAumCod05Column.ColumnName)
            End Set
        End Property

#End Region


#Region "VarAumVal05 "
        '''<summary>
        '''VarAumVal05 
        '''</summary>
        Public Overloads Property VarAumVal05() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal05Column), Me.dt760_072.VarAumVal05Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal05Column), value, Me.dt760_072.VarAumVal05Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarAumVal05(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal05Column), Me.dt760_072.VarAumVal05Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region


#Region "VarAumCod06 "
        '''<summary>
        '''VarAumCod06 
        '''</summary>
        Public Property VarAumCod06() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod06Column), Me.dt760_072.VarAumCod06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod06Column), value, Me.dt760_072.VarAumCod06Column.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
