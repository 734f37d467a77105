Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_355
    Inherits DataSetBase

    Partial Public Class _760_355Row
        Inherits DataRowBase

        Public Property F50_EsenteDoc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_EsenteDocColumn), Me.dt760_355.F50_EsenteDocColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F50_EsenteDocColumn), value, Me.dt760_355.F50_EsenteDocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F50_EsenteDoc(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_EsenteDocColumn), Me.dt760_355.F50_EsenteDocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F50_EsenteImpSocC3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_EsenteImpSocC3Column), Me.dt760_355.F50_EsenteImpSocC3Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F50_EsenteImpSocC3Column), value, Me.dt760_355.F50_EsenteImpSocC3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F50_EsenteImpSocC3(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_EsenteImpSocC3Column), Me.dt760_355.F50_EsenteImpSocC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F50_EsenteImpSocC4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_EsenteImpSocC4Column), Me.dt760_355.F50_EsenteImpSocC4Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F50_EsenteImpSocC4Column), value, Me.dt760_355.F50_EsenteImpSocC4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F50_EsenteImpSocC4(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_EsenteImpSocC4Column), Me.dt760_355.F50_EsenteImpSocC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F50_EsenteNaviInt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_EsenteNaviIntColumn), Me.dt760_355.F50_EsenteNaviIntColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F50_EsenteNaviIntColumn), value, Me.dt760_355.F50_EsenteNaviIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F50_EsenteNaviInt(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_EsenteNaviIntColumn), Me.dt760_355.F50_EsenteNaviIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F50_EsenteNaviIntPlu() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_EsenteNaviIntPluColumn), Me.dt760_355.F50_EsenteNaviIntPluColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F50_EsenteNaviIntPluColumn), value, Me.dt760_355.F50_EsenteNaviIntPluColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F50_EsenteNaviIntPlu(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_EsenteNaviIntPluColumn), Me.dt760_355.F50_EsenteNaviIntPluColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F50_EsNaviPescaC5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_EsNaviPescaC5Column), Me.dt760_355.F50_EsNaviPescaC5Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F50_EsNaviPescaC5Column), value, Me.dt760_355.F50_EsNaviPescaC5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F50_EsNaviPescaC5(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_EsNaviPescaC5Column), Me.dt760_355.F50_EsNaviPescaC5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F50_FinEticaDet() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_FinEticaDetColumn), Me.dt760_355.F50_FinEticaDetColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F50_FinEticaDetColumn), value, Me.dt760_355.F50_FinEticaDetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F50_FinEticaDet(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_FinEticaDetColumn), Me.dt760_355.F50_FinEticaDetColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F50_ReddEsenteTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_ReddEsenteTOTColumn), Me.dt760_355.F50_ReddEsenteTOTColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F50_ReddEsenteTOTColumn), value, Me.dt760_355.F50_ReddEsenteTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F50_ReddEsenteTOT(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F50_ReddEsenteTOTColumn), Me.dt760_355.F50_ReddEsenteTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F53_RimanenzaSC_SP() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F53_RimanenzaSC_SPColumn), Me.dt760_355.F53_RimanenzaSC_SPColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F53_RimanenzaSC_SPColumn), value, Me.dt760_355.F53_RimanenzaSC_SPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F53_RimanenzaSC_SP(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F53_RimanenzaSC_SPColumn), Me.dt760_355.F53_RimanenzaSC_SPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F53_IFRS9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F53_IFRS9Column), Me.dt760_355.F53_IFRS9Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F53_IFRS9Column), value, Me.dt760_355.F53_IFRS9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F53_IFRS9(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F53_IFRS9Column), Me.dt760_355.F53_IFRS9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F53_CompNegTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F53_CompNegTOTColumn), Me.dt760_355.F53_CompNegTOTColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F53_CompNegTOTColumn), value, Me.dt760_355.F53_CompNegTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F53_CompNegTOT(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F53_CompNegTOTColumn), Me.dt760_355.F53_CompNegTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F54_RimanOp_SP_ENC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F54_RimanOp_SP_ENCColumn), Me.dt760_355.F54_RimanOp_SP_ENCColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F54_RimanOp_SP_ENCColumn), value, Me.dt760_355.F54_RimanOp_SP_ENCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F54_RimanOp_SP_ENC(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F54_RimanOp_SP_ENCColumn), Me.dt760_355.F54_RimanOp_SP_ENCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F55_VarDimCod01() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod01Column), Me.dt760_355.F55_VarDimCod01Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod01Column), value, Me.dt760_355.F55_VarDimCod01Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal01() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal01Column), Me.dt760_355.F55_VarDimVal01Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal01Column), value, Me.dt760_355.F55_VarDimVal01Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal01(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal01Column), Me.dt760_355.F55_VarDimVal01Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F55_VarDimCod02() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod02Column), Me.dt760_355.F55_VarDimCod02Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod02Column), value, Me.dt760_355.F55_VarDimCod02Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal02() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal02Column), Me.dt760_355.F55_VarDimVal02Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal02Column), value, Me.dt760_355.F55_VarDimVal02Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal02(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal02Column), Me.dt760_355.F55_VarDimVal02Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F55_VarDimCod03() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod03Column), Me.dt760_355.F55_VarDimCod03Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod03Column), value, Me.dt760_355.F55_VarDimCod03Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal03() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal03Column), Me.dt760_355.F55_VarDimVal03Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal03Column), value, Me.dt760_355.F55_VarDimVal03Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal03(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal03Column), Me.dt760_355.F55_VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F55_VarDimCod04() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod04Column), Me.dt760_355.F55_VarDimCod04Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_355.F55_VarDimCod04Column), value, Me.dt760_355.F55_VarDimCod04Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal04() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal04Column), Me.dt760_355.F55_VarDimVal04Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_355.F55_VarDimVal04Column), value, Me.dt760_355.F55_VarDimVal04Column.ColumnName)
            End Set
        End Property

    End Class

End Class
