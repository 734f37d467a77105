' Gives typed Long access to nineteen numeric columns of the dt760_040 table, on each row of the
' ds760_040 dataset. Every column gets two properties: a read/write one and a read-only overload
' that takes a Boolean. Reads call the base class's GetFieldlong with three arguments: the raw
' cell taken through the row's default indexer, the column name and a flag. Writes call SetField
' with the raw cell, the new value and the column name. The row class holds no state of its own,
' and every value lives in the underlying row, so both forms of a column always reach the same
' stored cell.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_040
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_040Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The getter always passes False as the flag, and the setter has no flag at all. This
        ''' parameterless form is therefore the only way this class writes the CompProfArtc2 cell.
        ''' </summary>
        Public Property CompProfArtc2() As Long
            Get
                ' The column is referenced twice, once as the key for the cell lookup and once for
                ' its name string. GetFieldlong receives these separately, so both must point at
                ' the same column or the name and the value will disagree.
                Return Me.GetFieldlong(Me(Me.dt760_040.CompProfArtc2Column), Me.dt760_040.CompProfArtc2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField is handed the cell's current value along with the new one and the
                ' column name. Anything done with the old value, such as comparison or change
                ' tracking, is decided in the base class rather than here.
                Me.SetField(Me(Me.dt760_040.CompProfArtc2Column), value, Me.dt760_040.CompProfArtc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload shares bridator name with the read/write property and differs only by the
        ''' Boolean argument. It is read-only, so writes always go through the parameterless
        ''' form. CompProfArtc2(False) reads exactly what CompProfArtc2 reads.
        ''' </summary>
        Public ReadOnly Property CompProfArtc2(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged, so this overload adds no logic of its own. What
                ' a True value produces is determined entirely by GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_040.CompProfArtc2Column), Me.dt760_040.CompProfArtc2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same shape as CompProfArtc2: the flag is fixed to False on read, and this is the only
        ''' writer of the CostiAttEsRE cell.
        ''' </summary>
        Public Property CostiAttEsRE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiAttEsREColumn), Me.dt760_040.CostiAttEsREColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.CostiAttEsREColumn), value, Me.dt760_040.CostiAttEsREColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calling this with False returns exactly what the parameterless CostiAttEsRE getter
        ''' returns, because both pass identical arguments to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property CostiAttEsRE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiAttEsREColumn), Me.dt760_040.CostiAttEsREColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write access to the CostiAttEsRettc1 cell. The value given to the setter is passed
        ''' to SetField as is, with no range check or sign handling in this class.
        ''' </summary>
        Public Property CostiAttEsRettc1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiAttEsRettc1Column), Me.dt760_040.CostiAttEsRettc1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' All three arguments must name CostiAttEsRettc1Column. A leftover reference to
                ' another column would write this value into that column's cell instead.
                Me.SetField(Me(Me.dt760_040.CostiAttEsRettc1Column), value, Me.dt760_040.CostiAttEsRettc1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the read-only flagged companion of CostiAttEsRettc1. No setter exists here, so
        ''' assignments through it do not compile.
        ''' </summary>
        Public ReadOnly Property CostiAttEsRettc1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiAttEsRettc1Column), Me.dt760_040.CostiAttEsRettc1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The name CostiAttEs is a prefix of CostiAttEsRE and CostiAttEsRettc1. A textual
        ''' search-and-replace on it would also hit those two neighbours' column references.
        ''' </summary>
        Public Property CostiAttEs() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiAttEsColumn), Me.dt760_040.CostiAttEsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes the CostiAttEs cell, with SetField receiving the old value, the new value
                ' and the column name, in that order.
                Me.SetField(Me(Me.dt760_040.CostiAttEsColumn), value, Me.dt760_040.CostiAttEsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload forwards the caller's flag. CostiAttEs(False) and CostiAttEs therefore
        ''' read the same value.
        ''' </summary>
        Public ReadOnly Property CostiAttEs(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CostiAttEsColumn), Me.dt760_040.CostiAttEsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The ValProd amounts form S1 to S4 crossed with C1 to C3, which gives twelve
        ''' properties, followed by three S4MII ones. Each member names bridator column six times
        ''' across the two properties. When a block is copied, every reference must be renamed,
        ''' or the block will silently read or write a neighbouring field.
        ''' </summary>
        Public Property ValProdS1C1() As Long
            Get
                ' Worked case: if the cell holds 1500, this getter returns GetFieldlong's result
                ' for 1500 with the flag False. ValProdS1C1(False) produces the identical call, so
                ' the two can never differ.
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS1C1Column), Me.dt760_040.ValProdS1C1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes the S1/C1 cell. A write through this setter is read back unchanged only
                ' as far as GetFieldlong returns the stored value for the flag False.
                Me.SetField(Me(Me.dt760_040.ValProdS1C1Column), value, Me.dt760_040.ValProdS1C1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the S1/C1 cell, delegating all interpretation of bolNegative to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ValProdS1C1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS1C1Column), Me.dt760_040.ValProdS1C1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S1/C2 pair follows the same read/write plus read-only pattern. Only the column
        ''' reference changes from the S1/C1 block.
        ''' </summary>
        Public Property ValProdS1C2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS1C2Column), Me.dt760_040.ValProdS1C2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.ValProdS1C2Column), value, Me.dt760_040.ValProdS1C2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS1C2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS1C2Column), Me.dt760_040.ValProdS1C2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This block handles the S1/C3 cell, the last of the S1 row.
        ''' </summary>
        Public Property ValProdS1C3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS1C3Column), Me.dt760_040.ValProdS1C3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.ValProdS1C3Column), value, Me.dt760_040.ValProdS1C3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS1C3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS1C3Column), Me.dt760_040.ValProdS1C3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S2 blocks repeat the S1 pattern, each bound to its own column object on dt760_040.
        ''' </summary>
        Public Property ValProdS2C1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS2C1Column), Me.dt760_040.ValProdS2C1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.ValProdS2C1Column), value, Me.dt760_040.ValProdS2C1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS2C1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS2C1Column), Me.dt760_040.ValProdS2C1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This pair covers the S2/C2 cell. The getter, setter and overload each name
        ''' ValProdS2C2Column twice.
        ''' </summary>
        Public Property ValProdS2C2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS2C2Column), Me.dt760_040.ValProdS2C2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.ValProdS2C2Column), value, Me.dt760_040.ValProdS2C2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS2C2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS2C2Column), Me.dt760_040.ValProdS2C2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ValProdS2C3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS2C3Column), Me.dt760_040.ValProdS2C3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.ValProdS2C3Column), value, Me.dt760_040.ValProdS2C3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS2C3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS2C3Column), Me.dt760_040.ValProdS2C3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S3 row starts here. Each of its three pairs touches only its own column, so writing
        ''' one never changes another through this class.
        ''' </summary>
        Public Property ValProdS3C1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS3C1Column), Me.dt760_040.ValProdS3C1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.ValProdS3C1Column), value, Me.dt760_040.ValProdS3C1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS3C1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS3C1Column), Me.dt760_040.ValProdS3C1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ValProdS3C2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS3C2Column), Me.dt760_040.ValProdS3C2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.ValProdS3C2Column), value, Me.dt760_040.ValProdS3C2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS3C2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS3C2Column), Me.dt760_040.ValProdS3C2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This pair covers the S3/C3 cell, completing the S3 row before the S4 blocks.
        ''' </summary>
        Public Property ValProdS3C3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS3C3Column), Me.dt760_040.ValProdS3C3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.ValProdS3C3Column), value, Me.dt760_040.ValProdS3C3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS3C3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS3C3Column), Me.dt760_040.ValProdS3C3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S4 row starts here. It covers columns distinct from the S4MII blocks that follow,
        ''' despite the shared prefix in the names.
        ''' </summary>
        Public Property ValProdS4C1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS4C1Column), Me.dt760_040.ValProdS4C1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.ValProdS4C1Column), value, Me.dt760_040.ValProdS4C1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS4C1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS4C1Column), Me.dt760_040.ValProdS4C1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ValProdS4C2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS4C2Column), Me.dt760_040.ValProdS4C2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.ValProdS4C2Column), value, Me.dt760_040.ValProdS4C2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS4C2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS4C2Column), Me.dt760_040.ValProdS4C2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This pair covers the S4/C3 cell, the twelfth of the S1 to S4 by C1 to C3 grid.
        ''' </summary>
        Public Property ValProdS4C3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS4C3Column), Me.dt760_040.ValProdS4C3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.ValProdS4C3Column), value, Me.dt760_040.ValProdS4C3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS4C3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS4C3Column), Me.dt760_040.ValProdS4C3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S4MII blocks are separate cells from their S4 namesakes. ValProdS4MIIC1 and
        ''' ValProdS4C1 read and write different columns, and neither property updates the other.
        ''' </summary>
        Public Property ValProdS4MIIC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS4MIIC1Column), Me.dt760_040.ValProdS4MIIC1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.ValProdS4MIIC1Column), value, Me.dt760_040.ValProdS4MIIC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS4MIIC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS4MIIC1Column), Me.dt760_040.ValProdS4MIIC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This pair covers the S4MII/C2 cell, with the same False default on read and no flag on
        ''' write.
        ''' </summary>
        Public Property ValProdS4MIIC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS4MIIC2Column), Me.dt760_040.ValProdS4MIIC2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.ValProdS4MIIC2Column), value, Me.dt760_040.ValProdS4MIIC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdS4MIIC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS4MIIC2Column), Me.dt760_040.ValProdS4MIIC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The final read/write property for the S4MII/C3 cell, writing through SetField like every
        ''' other setter in this class.
        ''' </summary>
        Public Property ValProdS4MIIC3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS4MIIC3Column), Me.dt760_040.ValProdS4MIIC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_040.ValProdS4MIIC3Column), value, Me.dt760_040.ValProdS4MIIC3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last flagged overload. Like the rest, it passes bolNegative straight through
        ''' and adds no handling of its own.
        ''' </summary>
        Public ReadOnly Property ValProdS4MIIC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ValProdS4MIIC3Column), Me.dt760_040.ValProdS4MIIC3Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
