Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_055Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtIVA_055 As _IVA_055DataTable
        
        Public Property CompL() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.CompLColumn), Me.dtIVA_055.CompLColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.CompLColumn), value, Me.dtIVA_055.CompLColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comp_VA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.Comp_VAColumn), Me.dtIVA_055.Comp_VAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.Comp_VAColumn), value, Me.dtIVA_055.Comp_VAColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comp_VE() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.Comp_VEColumn), Me.dtIVA_055.Comp_VEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.Comp_VEColumn), value, Me.dtIVA_055.Comp_VEColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comp_VF() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.Comp_VFColumn), Me.dtIVA_055.Comp_VFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.Comp_VFColumn), value, Me.dtIVA_055.Comp_VFColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comp_VJ() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.Comp_VJColumn), Me.dtIVA_055.Comp_VJColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.Comp_VJColumn), value, Me.dtIVA_055.Comp_VJColumn.ColumnName)
            End Set
        End Property
        
        Public Property Comp_VL() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.Comp_VLColumn), Me.dtIVA_055.Comp_VLColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.Comp_VLColumn), value, Me.dtIVA_055.Comp_VLColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.Filler01Column), Me.dtIVA_055.Filler01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.Filler01Column), value, Me.dtIVA_055.Filler01Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.Filler02Column), Me.dtIVA_055.Filler02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.Filler02Column), value, Me.dtIVA_055.Filler02Column.ColumnName)
            End Set
        End Property
        
        Public Property NumModVF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_055.NumModVFColumn), Me.dtIVA_055.NumModVFColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIVA_055.NumModVFColumn), value, Me.dtIVA_055.NumModVFColumn.ColumnName)
            End Set
        End Property
        
        Public Property StpA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.StpAColumn), Me.dtIVA_055.StpAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.StpAColumn), value, Me.dtIVA_055.StpAColumn.ColumnName)
            End Set
        End Property
        
        Public Property StpA_S3A() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.StpA_S3AColumn), Me.dtIVA_055.StpA_S3AColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.StpA_S3AColumn), value, Me.dtIVA_055.StpA_S3AColumn.ColumnName)
            End Set
        End Property
        
        Public Property StpE() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.StpEColumn), Me.dtIVA_055.StpEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.StpEColumn), value, Me.dtIVA_055.StpEColumn.ColumnName)
            End Set
        End Property
        
        Public Property StpF() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.StpFColumn), Me.dtIVA_055.StpFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.StpFColumn), value, Me.dtIVA_055.StpFColumn.ColumnName)
            End Set
        End Property
        
        Public Property StpF_S1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.StpF_S1Column), Me.dtIVA_055.StpF_S1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.StpF_S1Column), value, Me.dtIVA_055.StpF_S1Column.ColumnName)
            End Set
        End Property
        
        Public Property StpF_S2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.StpF_S2Column), Me.dtIVA_055.StpF_S2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.StpF_S2Column), value, Me.dtIVA_055.StpF_S2Column.ColumnName)
            End Set
        End Property
        
        Public Property StpF_S6() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.StpF_S6Column), Me.dtIVA_055.StpF_S6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.StpF_S6Column), value, Me.dtIVA_055.StpF_S6Column.ColumnName)
            End Set
        End Property
        
        Public Property StpJ() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.StpJColumn), Me.dtIVA_055.StpJColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.StpJColumn), value, Me.dtIVA_055.StpJColumn.ColumnName)
            End Set
        End Property
        
        Public Property StpL() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.StpLColumn), Me.dtIVA_055.StpLColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.StpLColumn), value, Me.dtIVA_055.StpLColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.C_OldAColumn), Me.dtIVA_055.C_OldAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.C_OldAColumn), value, Me.dtIVA_055.C_OldAColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldA_S3A() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.C_OldA_S3AColumn), Me.dtIVA_055.C_OldA_S3AColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.C_OldA_S3AColumn), value, Me.dtIVA_055.C_OldA_S3AColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldE() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.C_OldEColumn), Me.dtIVA_055.C_OldEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.C_OldEColumn), value, Me.dtIVA_055.C_OldEColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldF() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.C_OldFColumn), Me.dtIVA_055.C_OldFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.C_OldFColumn), value, Me.dtIVA_055.C_OldFColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldF_S1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.C_OldF_S1Column), Me.dtIVA_055.C_OldF_S1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.C_OldF_S1Column), value, Me.dtIVA_055.C_OldF_S1Column.ColumnName)
            End Set
        End Property
        
        Public Property C_OldF_S2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.C_OldF_S2Column), Me.dtIVA_055.C_OldF_S2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.C_OldF_S2Column), value, Me.dtIVA_055.C_OldF_S2Column.ColumnName)
            End Set
        End Property
        
        Public Property C_OldF_S6() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.C_OldF_S6Column), Me.dtIVA_055.C_OldF_S6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.C_OldF_S6Column), value, Me.dtIVA_055.C_OldF_S6Column.ColumnName)
            End Set
        End Property
        
        Public Property C_OldJ() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.C_OldJColumn), Me.dtIVA_055.C_OldJColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.C_OldJColumn), value, Me.dtIVA_055.C_OldJColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldL() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.C_OldLColumn), Me.dtIVA_055.C_OldLColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_055.C_OldLColumn), value, Me.dtIVA_055.C_OldLColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
