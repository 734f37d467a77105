Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_034Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads Property I_Ac1Irap() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac1IrapColumn), Me.dt760_034.I_Ac1IrapColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_Ac1IrapColumn), value, Me.dt760_034.I_Ac1IrapColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_Ac1Irap(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_Ac1IrapColumn), Me.dt760_034.I_Ac1IrapColumn.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_ImpSosAgr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosAgrColumn), Me.dt760_034.I_ImpSosAgrColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_ImpSosAgrColumn), value, Me.dt760_034.I_ImpSosAgrColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_ImpSosAgr(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_ImpSosAgrColumn), Me.dt760_034.I_ImpSosAgrColumn.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_EccVersTS() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_EccVersTSColumn), Me.dt760_034.I_EccVersTSColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_EccVersTSColumn), value, Me.dt760_034.I_EccVersTSColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_EccVersTS(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_EccVersTSColumn), Me.dt760_034.I_EccVersTSColumn.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_EccAgrRU() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_EccAgrRUColumn), Me.dt760_034.I_EccAgrRUColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_EccAgrRUColumn), value, Me.dt760_034.I_EccAgrRUColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_EccAgrRU(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_EccAgrRUColumn), Me.dt760_034.I_EccAgrRUColumn.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_ImpSosQ8() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ8Column), Me.dt760_034.I_ImpSosQ8Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_ImpSosQ8Column), value, Me.dt760_034.I_ImpSosQ8Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_ImpSosQ8(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_ImpSosQ8Column), Me.dt760_034.I_ImpSosQ8Column.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_ImpSosQ9() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ9Column), Me.dt760_034.I_ImpSosQ9Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_ImpSosQ9Column), value, Me.dt760_034.I_ImpSosQ9Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_ImpSosQ9(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_ImpSosQ9Column), Me.dt760_034.I_ImpSosQ9Column.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_ImpSosQ14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ14Column), Me.dt760_034.I_ImpSosQ14Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_ImpSosQ14Column), value, Me.dt760_034.I_ImpSosQ14Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_ImpSosQ14(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_ImpSosQ14Column), Me.dt760_034.I_ImpSosQ14Column.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_ImpSosIAS() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosIASColumn), Me.dt760_034.I_ImpSosIASColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_ImpSosIASColumn), value, Me.dt760_034.I_ImpSosIASColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_ImpSosIAS(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_ImpSosIASColumn), Me.dt760_034.I_ImpSosIASColumn.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_ImpSosQ19_Ires() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ19_IresColumn), Me.dt760_034.I_ImpSosQ19_IresColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_ImpSosQ19_IresColumn), value, Me.dt760_034.I_ImpSosQ19_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_ImpSosQ19_Ires(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_ImpSosQ19_IresColumn), Me.dt760_034.I_ImpSosQ19_IresColumn.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_ImpSosQ20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ20Column), Me.dt760_034.I_ImpSosQ20Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_ImpSosQ20Column), value, Me.dt760_034.I_ImpSosQ20Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_ImpSosQ20(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_ImpSosQ20Column), Me.dt760_034.I_ImpSosQ20Column.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_ImpSosQ24() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ24Column), Me.dt760_034.I_ImpSosQ24Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_ImpSosQ24Column), value, Me.dt760_034.I_ImpSosQ24Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_ImpSosQ24(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_ImpSosQ24Column), Me.dt760_034.I_ImpSosQ24Column.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_ImpSosQ25c4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ25c4Column), Me.dt760_034.I_ImpSosQ25c4Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_ImpSosQ25c4Column), value, Me.dt760_034.I_ImpSosQ25c4Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_ImpSosQ25c4(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_ImpSosQ25c4Column), Me.dt760_034.I_ImpSosQ25c4Column.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_ImpSosQ25c6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ25c6Column), Me.dt760_034.I_ImpSosQ25c6Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_ImpSosQ25c6Column), value, Me.dt760_034.I_ImpSosQ25c6Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_ImpSosQ25c6(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_ImpSosQ25c6Column), Me.dt760_034.I_ImpSosQ25c6Column.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_ImpSosQ28() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ28Column), Me.dt760_034.I_ImpSosQ28Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_ImpSosQ28Column), value, Me.dt760_034.I_ImpSosQ28Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_ImpSosQ28(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_ImpSosQ28Column), Me.dt760_034.I_ImpSosQ28Column.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_ImpSosQ37() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ37Column), Me.dt760_034.I_ImpSosQ37Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_ImpSosQ37Column), value, Me.dt760_034.I_ImpSosQ37Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_ImpSosQ37(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_ImpSosQ37Column), Me.dt760_034.I_ImpSosQ37Column.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_ImpSosQ38c2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ38c2Column), Me.dt760_034.I_ImpSosQ38c2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_ImpSosQ38c2Column), value, Me.dt760_034.I_ImpSosQ38c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_ImpSosQ38c2(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_ImpSosQ38c2Column), Me.dt760_034.I_ImpSosQ38c2Column.ColumnName, bolNegative)
             End Get
         End Property

        Public Overloads Property I_ImpSosQ42() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ42Column), Me.dt760_034.I_ImpSosQ42Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.I_ImpSosQ42Column), value, Me.dt760_034.I_ImpSosQ42Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property  I_ImpSosQ42(byval bolNegative as boolean) as Decimal
             Get
                Return Me.GetFieldDec (Me(Me.dt760_034.I_ImpSosQ42Column), Me.dt760_034.I_ImpSosQ42Column.ColumnName, bolNegative)
             End Get
         End Property

    End Class
    
End Class
