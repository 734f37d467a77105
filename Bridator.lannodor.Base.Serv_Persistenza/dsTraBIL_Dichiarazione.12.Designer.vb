Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_005Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property BIII2dbisOltre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII2dbisOltreColumn), Me.dtBIL_005.BIII2dbisOltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII2dbisOltre5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII2dbisOltre5Column), Me.dtBIL_005.BIII2dbisOltre5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_005.BIII2dbisOltre5Column), value, Me.dtBIL_005.BIII2dbisOltre5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII2dbisOltre5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII2dbisOltre5Column), Me.dtBIL_005.BIII2dbisOltre5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII2Column), Me.dtBIL_005.BIII2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_005.BIII2Column), value, Me.dtBIL_005.BIII2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII2Column), Me.dtBIL_005.BIII2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII2Var() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII2VarColumn), Me.dtBIL_005.BIII2VarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_005.BIII2VarColumn), value, Me.dtBIL_005.BIII2VarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII2Var(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII2VarColumn), Me.dtBIL_005.BIII2VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII2Entro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII2EntroColumn), Me.dtBIL_005.BIII2EntroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_005.BIII2EntroColumn), value, Me.dtBIL_005.BIII2EntroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII2Entro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII2EntroColumn), Me.dtBIL_005.BIII2EntroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII2Oltre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII2OltreColumn), Me.dtBIL_005.BIII2OltreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_005.BIII2OltreColumn), value, Me.dtBIL_005.BIII2OltreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII2Oltre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII2OltreColumn), Me.dtBIL_005.BIII2OltreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BIII2Oltre5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII2Oltre5Column), Me.dtBIL_005.BIII2Oltre5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_005.BIII2Oltre5Column), value, Me.dtBIL_005.BIII2Oltre5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BIII2Oltre5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIII2Oltre5Column), Me.dtBIL_005.BIII2Oltre5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ValIniFndSvalBIII2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.ValIniFndSvalBIII2Column), Me.dtBIL_005.ValIniFndSvalBIII2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_005.ValIniFndSvalBIII2Column), value, Me.dtBIL_005.ValIniFndSvalBIII2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValIniFndSvalBIII2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.ValIniFndSvalBIII2Column), Me.dtBIL_005.ValIniFndSvalBIII2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcValIniFSvalBIII2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_005.CalcValIniFSvalBIII2Column), Me.dtBIL_005.CalcValIniFSvalBIII2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dtBIL_005.CalcValIniFSvalBIII2Column), value, Me.dtBIL_005.CalcValIniFSvalBIII2Column.ColumnName)
            End Set
        End Property

        Public Property IncludiFndSvalBIII2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.IncludiFndSvalBIII2Column), Me.dtBIL_005.IncludiFndSvalBIII2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtBIL_005.IncludiFndSvalBIII2Column), value, Me.dtBIL_005.IncludiFndSvalBIII2Column.ColumnName)
            End Set
        End Property

        Public Property IncreFndSvalBIII2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.IncreFndSvalBIII2Column), Me.dtBIL_005.IncreFndSvalBIII2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_005.IncreFndSvalBIII2Column), value, Me.dtBIL_005.IncreFndSvalBIII2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IncreFndSvalBIII2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.IncreFndSvalBIII2Column), Me.dtBIL_005.IncreFndSvalBIII2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DecreFndSvalBIII2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.DecreFndSvalBIII2Column), Me.dtBIL_005.DecreFndSvalBIII2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_005.DecreFndSvalBIII2Column), value, Me.dtBIL_005.DecreFndSvalBIII2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DecreFndSvalBIII2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.DecreFndSvalBIII2Column), Me.dtBIL_005.DecreFndSvalBIII2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ValFinFndSvalBIII2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.ValFinFndSvalBIII2Column), Me.dtBIL_005.ValFinFndSvalBIII2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_005.ValFinFndSvalBIII2Column), value, Me.dtBIL_005.ValFinFndSvalBIII2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValFinFndSvalBIII2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.ValFinFndSvalBIII2Column), Me.dtBIL_005.ValFinFndSvalBIII2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CommentoBIII2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.CommentoBIII2Column), Me.dtBIL_005.CommentoBIII2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtBIL_005.CommentoBIII2Column), value, Me.dtBIL_005.CommentoBIII2Column.ColumnName)
            End Set
        End Property

        Public Property IntroPartContr() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.IntroPartContrColumn), Me.dtBIL_005.IntroPartContrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtBIL_005.IntroPartContrColumn), value, Me.dtBIL_005.IntroPartContrColumn.ColumnName)
            End Set
        End Property

        Public Property TotPartContr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.TotPartContrColumn), Me.dtBIL_005.TotPartContrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_005.TotPartContrColumn), value, Me.dtBIL_005.TotPartContrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPartContr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.TotPartContrColumn), Me.dtBIL_005.TotPartContrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CommentoPartContr() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.CommentoPartContrColumn), Me.dtBIL_005.CommentoPartContrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtBIL_005.CommentoPartContrColumn), value, Me.dtBIL_005.CommentoPartContrColumn.ColumnName)
            End Set
        End Property

        Public Property IntroPartColl() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.IntroPartCollColumn), Me.dtBIL_005.IntroPartCollColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtBIL_005.IntroPartCollColumn), value, Me.dtBIL_005.IntroPartCollColumn.ColumnName)
            End Set
        End Property

        Public Property TotPartColl() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.TotPartCollColumn), Me.dtBIL_005.TotPartCollColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_005.TotPartCollColumn), value, Me.dtBIL_005.TotPartCollColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPartColl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.TotPartCollColumn), Me.dtBIL_005.TotPartCollColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CommentoPartColl() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_005.CommentoPartCollColumn), Me.dtBIL_005.CommentoPartCollColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtBIL_005.CommentoPartCollColumn), value, Me.dtBIL_005.CommentoPartCollColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
