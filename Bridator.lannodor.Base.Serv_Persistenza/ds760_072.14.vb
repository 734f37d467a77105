' Exposes columns of the dt760_072 table as typed Long properties on the nested row class
' _760_072Row, so callers use named members instead of looking up columns. Each getter reads the
' raw cell through the row's default indexer. It hands that cell, the column's name and a Boolean
' flag to the inherited GetFieldlong, whose result is returned. Each setter hands the current cell
' content, the new Long and the column name to the inherited SetField, so conversion and write
' handling sit in the base row class and not here. The parameterless property fixes the flag at
' False, while the read-only overload lets the caller supply it.
Partial Public Class ds760_072
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-write form of the column. Writes go through the base class, so any check or
        ''' conversion applied to the new value happens inside SetField rather than in this setter.
        ''' </summary>
        Public Property Comp95c5_Prof() As Long
            Get
                ' Me(...) yields the cell as Object, which may hold DBNull, and turning it into a
                ' Long is left to GetFieldlong. The literal False makes this getter return the
                ' same result as the overload below called with bolNegative = False.
                Return Me.GetFieldlong(Me(dt760_072.Comp95c5_ProfColumn), dt760_072.Comp95c5_ProfColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The first argument is read before the write takes place, so SetField sees the
                ' old cell content beside the new value. For example, assigning 500 over a stored
                ' 300 calls SetField(300, 500, name). A DBNull cell is passed on as DBNull.
                Me.SetField(Me(dt760_072.Comp95c5_ProfColumn), value, dt760_072.Comp95c5_ProfColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload by parameter list. VB picks this read-only form whenever an argument is
        ''' supplied, as in Comp95c5_Prof(True), and the read-write form when none is given. The
        ''' flag goes unchanged to GetFieldlong, so its effect is decided there alone.
        ''' </summary>
        Public ReadOnly Property Comp95c5_Prof(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.Comp95c5_ProfColumn), dt760_072.Comp95c5_ProfColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Every accessor passes the same column object twice, once for the value lookup and once
        ''' for bridator ColumnName. When a block is copied to add a column, all four references must
        ''' change together. Otherwise the value of one column is handed to GetFieldlong or SetField
        ''' under another column's name.
        ''' </summary>
        Public Property Comp95c5_CoCoCo() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.Comp95c5_CoCoCoColumn), dt760_072.Comp95c5_CoCoCoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.Comp95c5_CoCoCoColumn), value, dt760_072.Comp95c5_CoCoCoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, an assignment such as row.Comp95c5_CoCoCo(True) = x
        ''' does not compile, so every write to this column goes through the parameterless form.
        ''' </summary>
        Public ReadOnly Property Comp95c5_CoCoCo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.Comp95c5_CoCoCoColumn), dt760_072.Comp95c5_CoCoCoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Util95c6() As Long
            Get
                ' Util95c6(False) returns exactly what Util95c6 returns, since both getters
                ' forward the same three arguments.
                Return Me.GetFieldlong(Me(dt760_072.Util95c6Column), dt760_072.Util95c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.Util95c6Column), value, dt760_072.Util95c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Util95c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.Util95c6Column), dt760_072.Util95c6Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The value is taken as given. This setter neither computes it from other columns nor
        ''' checks it against them, and no other property in this class writes it, so any agreement
        ''' with other columns is left to the caller or to SetField.
        ''' </summary>
        Public Property UtiCompTOT() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.UtiCompTOTColumn), dt760_072.UtiCompTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The Long parameter accepts Integer and Short arguments by widening. A Decimal or
                ' Double argument needs an explicit conversion when Option Strict is On.
                Me.SetField(Me(dt760_072.UtiCompTOTColumn), value, dt760_072.UtiCompTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiCompTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.UtiCompTOTColumn), dt760_072.UtiCompTOTColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Sval_106TOT() As Long
            Get
                ' Like every getter in this class, this one keeps no copy of the value. Each read
                ' goes back to the cell, so a change made through the row indexer is seen on the
                ' next call.
                Return Me.GetFieldlong(Me(dt760_072.Sval_106TOTColumn), dt760_072.Sval_106TOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.Sval_106TOTColumn), value, dt760_072.Sval_106TOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Sval_106TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.Sval_106TOTColumn), dt760_072.Sval_106TOTColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Reading or writing this property touches only RisSinistriAltroColumn. No other column is
        ''' read or changed as a side effect in this class.
        ''' </summary>
        Public Property RisSinistriAltro() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.RisSinistriAltroColumn), dt760_072.RisSinistriAltroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.RisSinistriAltroColumn), value, dt760_072.RisSinistriAltroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisSinistriAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.RisSinistriAltroColumn), dt760_072.RisSinistriAltroColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RisSinistriC3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.RisSinistriC3Column), dt760_072.RisSinistriC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.RisSinistriC3Column), value, dt760_072.RisSinistriC3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisSinistriC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.RisSinistriC3Column), dt760_072.RisSinistriC3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The setter and both getters name the same column object. The setter's first argument is
        ''' the current cell, so a value read just before assigning matches what SetField receives
        ''' as the old content.
        ''' </summary>
        Public Property RisSinistriPerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.RisSinistriPerPrecColumn), dt760_072.RisSinistriPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.RisSinistriPerPrecColumn), value, dt760_072.RisSinistriPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisSinistriPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.RisSinistriPerPrecColumn), dt760_072.RisSinistriPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RisTecniche_c3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.RisTecniche_c3Column), dt760_072.RisTecniche_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.RisTecniche_c3Column), value, dt760_072.RisTecniche_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisTecniche_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.RisTecniche_c3Column), dt760_072.RisTecniche_c3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' As with UtiCompTOT, the stored value is written only through this setter in this class
        ''' and is not recalculated here when other columns change.
        ''' </summary>
        Public Property RisSinistriTOT() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.RisSinistriTOTColumn), dt760_072.RisSinistriTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.RisSinistriTOTColumn), value, dt760_072.RisSinistriTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisSinistriTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.RisSinistriTOTColumn), dt760_072.RisSinistriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property QuoDedSpRappr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.QuoDedSpRapprColumn), dt760_072.QuoDedSpRapprColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.QuoDedSpRapprColumn), value, dt760_072.QuoDedSpRapprColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoDedSpRappr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.QuoDedSpRapprColumn), dt760_072.QuoDedSpRapprColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The read-write getter and the overload differ only in the third argument passed to
        ''' GetFieldlong. Any difference in their results therefore comes from how GetFieldlong
        ''' treats that flag.
        ''' </summary>
        Public Property SpeNewCostDed() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.SpeNewCostDedColumn), dt760_072.SpeNewCostDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.SpeNewCostDedColumn), value, dt760_072.SpeNewCostDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeNewCostDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.SpeNewCostDedColumn), dt760_072.SpeNewCostDedColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property SpeAlbDed75() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.SpeAlbDed75Column), dt760_072.SpeAlbDed75Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.SpeAlbDed75Column), value, dt760_072.SpeAlbDed75Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeAlbDed75(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.SpeAlbDed75Column), dt760_072.SpeAlbDed75Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property SpesePiuEsDim() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.SpesePiuEsDimColumn), dt760_072.SpesePiuEsDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.SpesePiuEsDimColumn), value, dt760_072.SpesePiuEsDimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesePiuEsDim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.SpesePiuEsDimColumn), dt760_072.SpesePiuEsDimColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property AltreSpeseDim() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.AltreSpeseDimColumn), dt760_072.AltreSpeseDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.AltreSpeseDimColumn), value, dt760_072.AltreSpeseDimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreSpeseDim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.AltreSpeseDimColumn), dt760_072.AltreSpeseDimColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' SpRapprDedC1, SpRapprDedC2 and SpRapprDedC4 are separate columns, each reached only
        ''' through its own column object. Copying one block to make another needs every column
        ''' reference renamed.
        ''' </summary>
        Public Property SpRapprDedC1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.SpRapprDedC1Column), dt760_072.SpRapprDedC1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.SpRapprDedC1Column), value, dt760_072.SpRapprDedC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpRapprDedC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.SpRapprDedC1Column), dt760_072.SpRapprDedC1Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property SpRapprDedC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.SpRapprDedC2Column), dt760_072.SpRapprDedC2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.SpRapprDedC2Column), value, dt760_072.SpRapprDedC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpRapprDedC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.SpRapprDedC2Column), dt760_072.SpRapprDedC2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property SpRapprDedC4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.SpRapprDedC4Column), dt760_072.SpRapprDedC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_072.SpRapprDedC4Column), value, dt760_072.SpRapprDedC4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpRapprDedC4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_072.SpRapprDedC4Column), dt760_072.SpRapprDedC4Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Shadows hides every base-class member named ProvNoCompAltro, overloads included. Code
        ''' holding a _760_072Row reference sees only this property, while code holding a base-class
        ''' reference still reaches the base member.
        ''' </summary>
        Public Shadows Property ProvNoCompAltro() As Long
            Get
                ' This class declares no bolNegative overload for this column, and the shadowing
                ' hides any inherited one. Through this row class, GetFieldlong is therefore
                ' always called with False for it.
                Return Me.GetFieldlong(Me(dt760_072.ProvNoCompAltroColumn), dt760_072.ProvNoCompAltroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Same write path as the other setters. The current cell, the new value and the
                ' column name reach SetField in that order.
                Me.SetField(Me(dt760_072.ProvNoCompAltroColumn), value, dt760_072.ProvNoCompAltroColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
