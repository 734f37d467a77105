Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_355
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_355Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property F22_VariazExArt_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F22_VariazExArt_c1Column), Me.dt760_355.F22_VariazExArt_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F22_VariazExArt_c1Column), value, Me.dt760_355.F22_VariazExArt_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F22_VariazExArt_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F22_VariazExArt_c1Column), Me.dt760_355.F22_VariazExArt_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F22_VariazExArt_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F22_VariazExArt_c2Column), Me.dt760_355.F22_VariazExArt_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F22_VariazExArt_c2Column), value, Me.dt760_355.F22_VariazExArt_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F22_VariazExArt_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F22_VariazExArt_c2Column), Me.dt760_355.F22_VariazExArt_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F22_VariazExArt_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F22_VariazExArt_c3Column), Me.dt760_355.F22_VariazExArt_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F22_VariazExArt_c3Column), value, Me.dt760_355.F22_VariazExArt_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F22_VariazExArt_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F22_VariazExArt_c3Column), Me.dt760_355.F22_VariazExArt_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F22_VariazExArt_TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F22_VariazExArt_TOTColumn), Me.dt760_355.F22_VariazExArt_TOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F22_VariazExArt_TOTColumn), value, Me.dt760_355.F22_VariazExArt_TOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F22_VariazExArt_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F22_VariazExArt_TOTColumn), Me.dt760_355.F22_VariazExArt_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F23_SpeseRapp_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F23_SpeseRapp_c1Column), Me.dt760_355.F23_SpeseRapp_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F23_SpeseRapp_c1Column), value, Me.dt760_355.F23_SpeseRapp_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F23_SpeseRapp_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F23_SpeseRapp_c1Column), Me.dt760_355.F23_SpeseRapp_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F23_SpeseRapp_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F23_SpeseRapp_c2Column), Me.dt760_355.F23_SpeseRapp_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F23_SpeseRapp_c2Column), value, Me.dt760_355.F23_SpeseRapp_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F23_SpeseRapp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F23_SpeseRapp_c2Column), Me.dt760_355.F23_SpeseRapp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F23_SpeseTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F23_SpeseTOTColumn), Me.dt760_355.F23_SpeseTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F23_SpeseTOTColumn), value, Me.dt760_355.F23_SpeseTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F23_SpeseTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F23_SpeseTOTColumn), Me.dt760_355.F23_SpeseTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F24_SpManutenzione() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F24_SpManutenzioneColumn), Me.dt760_355.F24_SpManutenzioneColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F24_SpManutenzioneColumn), value, Me.dt760_355.F24_SpManutenzioneColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F24_SpManutenzione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F24_SpManutenzioneColumn), Me.dt760_355.F24_SpManutenzioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F25_Art105_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F25_Art105_c1Column), Me.dt760_355.F25_Art105_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F25_Art105_c1Column), value, Me.dt760_355.F25_Art105_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F25_Art105_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F25_Art105_c1Column), Me.dt760_355.F25_Art105_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F25_Art106_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F25_Art106_c2Column), Me.dt760_355.F25_Art106_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F25_Art106_c2Column), value, Me.dt760_355.F25_Art106_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F25_Art106_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F25_Art106_c2Column), Me.dt760_355.F25_Art106_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F25_AccSvalTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F25_AccSvalTOTColumn), Me.dt760_355.F25_AccSvalTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F25_AccSvalTOTColumn), value, Me.dt760_355.F25_AccSvalTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F25_AccSvalTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F25_AccSvalTOTColumn), Me.dt760_355.F25_AccSvalTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F26_SinistriC3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F26_SinistriC3Column), Me.dt760_355.F26_SinistriC3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F26_SinistriC3Column), value, Me.dt760_355.F26_SinistriC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F26_SinistriC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F26_SinistriC3Column), Me.dt760_355.F26_SinistriC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F26_Sinistri_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F26_Sinistri_c2Column), Me.dt760_355.F26_Sinistri_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F26_Sinistri_c2Column), value, Me.dt760_355.F26_Sinistri_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F26_Sinistri_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F26_Sinistri_c2Column), Me.dt760_355.F26_Sinistri_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F26_SinistriTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F26_SinistriTOTColumn), Me.dt760_355.F26_SinistriTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F26_SinistriTOTColumn), value, Me.dt760_355.F26_SinistriTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F26_SinistriTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F26_SinistriTOTColumn), Me.dt760_355.F26_SinistriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F27_SpEccQuotaDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F27_SpEccQuotaDedColumn), Me.dt760_355.F27_SpEccQuotaDedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F27_SpEccQuotaDedColumn), value, Me.dt760_355.F27_SpEccQuotaDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F27_SpEccQuotaDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F27_SpEccQuotaDedColumn), Me.dt760_355.F27_SpEccQuotaDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F28_DiffCambiAum() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F28_DiffCambiAumColumn), Me.dt760_355.F28_DiffCambiAumColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F28_DiffCambiAumColumn), value, Me.dt760_355.F28_DiffCambiAumColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F28_DiffCambiAum(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F28_DiffCambiAumColumn), Me.dt760_355.F28_DiffCambiAumColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F30_P_Rimanenza() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F30_P_RimanenzaColumn), Me.dt760_355.F30_P_RimanenzaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F30_P_RimanenzaColumn), value, Me.dt760_355.F30_P_RimanenzaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F30_P_Rimanenza(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F30_P_RimanenzaColumn), Me.dt760_355.F30_P_RimanenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F30_P_Opere() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F30_P_OpereColumn), Me.dt760_355.F30_P_OpereColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F30_P_OpereColumn), value, Me.dt760_355.F30_P_OpereColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F30_P_Opere(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F30_P_OpereColumn), Me.dt760_355.F30_P_OpereColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
