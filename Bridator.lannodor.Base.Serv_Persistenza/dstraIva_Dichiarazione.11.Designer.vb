Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property CompL() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.CompLColumn), dtIVA_088.CompLColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.CompLColumn), value, dtIVA_088.CompLColumn.ColumnName)
            End Set
        End Property
        Public Property CompO() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.CompOColumn), dtIVA_088.CompOColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.CompOColumn), value, dtIVA_088.CompOColumn.ColumnName)
            End Set
        End Property
        Public Property CompS() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.CompSColumn), dtIVA_088.CompSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.CompSColumn), value, dtIVA_088.CompSColumn.ColumnName)
            End Set
        End Property
        Public Property CompV() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.CompVColumn), dtIVA_088.CompVColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.CompVColumn), value, dtIVA_088.CompVColumn.ColumnName)
            End Set
        End Property
        Public Property CompW() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.CompWColumn), dtIVA_088.CompWColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.CompWColumn), value, dtIVA_088.CompWColumn.ColumnName)
            End Set
        End Property
        Public Property CompComp() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.CompCompColumn), dtIVA_088.CompCompColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.CompCompColumn), value, dtIVA_088.CompCompColumn.ColumnName)
            End Set
        End Property
        Public Property CompT() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.CompTColumn), dtIVA_088.CompTColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.CompTColumn), value, dtIVA_088.CompTColumn.ColumnName)
            End Set
        End Property
        Public Property CompVG() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.CompVGColumn), dtIVA_088.CompVGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.CompVGColumn), value, dtIVA_088.CompVGColumn.ColumnName)
            End Set
        End Property
        Public Property CompCS() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.CompCSColumn), dtIVA_088.CompCSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.CompCSColumn), value, dtIVA_088.CompCSColumn.ColumnName)
            End Set
        End Property
        Public Property CompP() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.CompPColumn), dtIVA_088.CompPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.CompPColumn), value, dtIVA_088.CompPColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VA() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VAColumn), dtIVA_088.Comp_VAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VAColumn), value, dtIVA_088.Comp_VAColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VB() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VBColumn), dtIVA_088.Comp_VBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VBColumn), value, dtIVA_088.Comp_VBColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VC() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VCColumn), dtIVA_088.Comp_VCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VCColumn), value, dtIVA_088.Comp_VCColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VD() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VDColumn), dtIVA_088.Comp_VDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VDColumn), value, dtIVA_088.Comp_VDColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VE() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VEColumn), dtIVA_088.Comp_VEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VEColumn), value, dtIVA_088.Comp_VEColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VF() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VFColumn), dtIVA_088.Comp_VFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VFColumn), value, dtIVA_088.Comp_VFColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VG() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VGColumn), dtIVA_088.Comp_VGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VGColumn), value, dtIVA_088.Comp_VGColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_CS() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_CSColumn), dtIVA_088.Comp_CSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_CSColumn), value, dtIVA_088.Comp_CSColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VH() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VHColumn), dtIVA_088.Comp_VHColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VHColumn), value, dtIVA_088.Comp_VHColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VJ() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VJColumn), dtIVA_088.Comp_VJColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VJColumn), value, dtIVA_088.Comp_VJColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VK() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VKColumn), dtIVA_088.Comp_VKColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VKColumn), value, dtIVA_088.Comp_VKColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VN() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VNColumn), dtIVA_088.Comp_VNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VNColumn), value, dtIVA_088.Comp_VNColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VL() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VLColumn), dtIVA_088.Comp_VLColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VLColumn), value, dtIVA_088.Comp_VLColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VM() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VMColumn), dtIVA_088.Comp_VMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VMColumn), value, dtIVA_088.Comp_VMColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VO() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VOColumn), dtIVA_088.Comp_VOColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VOColumn), value, dtIVA_088.Comp_VOColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VR() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VRColumn), dtIVA_088.Comp_VRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VRColumn), value, dtIVA_088.Comp_VRColumn.ColumnName)
            End Set
        End Property
        Public Property Comp_VS() As String
            Get
                Return Me.GetFieldString(Me(dtIVA_088.Comp_VSColumn), dtIVA_088.Comp_VSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dtIVA_088.Comp_VSColumn), value, dtIVA_088.Comp_VSColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
