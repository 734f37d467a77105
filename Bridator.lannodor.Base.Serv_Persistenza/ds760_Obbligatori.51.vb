' Gives typed access to the cells of one row of the dt760_029 table inside the ds760_Obbligatori
' dataset, through a partial nested row class built on DataRowBase. Every property looks up its
' column object through the row's dt760_029 member, reads the cell with the row indexer Me(column)
' and hands that value, together with the column's name, to an inherited helper. Each Long column
' is exposed twice: as a read-write property that always passes False as the last argument of
' GetFieldlong, and as a read-only overload that forwards the caller's bolNegative instead. Writes
' go through SetField with the new value and the column name, so any conversion or checking is
' done in the base class rather than here. Calc_Ires is the one Short field and has no bolNegative
' overload.
Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each column follows the same shape: a parameterless read-write property, and a read-only
        ''' overload with the same name that takes bolNegative. Visual Basic picks between them by
        ''' argument count, so row.Q65PerPrec3 uses this property and row.Q65PerPrec3(True) uses the
        ''' overload.
        ''' </summary>
        Public Property Q65PerPrec3() As Long
            Get
                ' The column object is fetched from dt760_029 twice, once to index the row and
                ' once for its ColumnName. This keeps the value and the name passed to
                ' GetFieldlong describing the same column. The fixed False gives the same call
                ' that the overload makes when a caller passes False.
                Return Me.GetFieldlong(Me(Me.dt760_029.Q65PerPrec3Column), Me.dt760_029.Q65PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField is given the cell as read through the row indexer, the new Long and the
                ' column name. Whatever conversion or null handling applies is done inside that
                ' inherited helper, not in this setter.
                Me.SetField(Me(Me.dt760_029.Q65PerPrec3Column), Value, Me.dt760_029.Q65PerPrec3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only and exists only to choose the bolNegative flag at read time,
        ''' so writes have to go through the parameterless property. Calling Q65PerPrec3(False)
        ''' makes exactly the same GetFieldlong call as the parameterless getter.
        ''' </summary>
        Public ReadOnly Property Q65PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q65PerPrec3Column), Me.dt760_029.Q65PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q65PerPrec2 and Q65PerPrec repeat the pattern on their own columns. Each property names
        ''' its column four times across getter, setter and overload. If one of them is left
        ''' pointing at a neighbouring column, that form of the property silently reads or writes
        ''' another field.
        ''' </summary>
        Public Property Q65PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q65PerPrec2Column), Me.dt760_029.Q65PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q65PerPrec2Column), Value, Me.dt760_029.Q65PerPrec2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q65PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q65PerPrec2Column), Me.dt760_029.Q65PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q65PerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q65PerPrecColumn), Me.dt760_029.Q65PerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q65PerPrecColumn), Value, Me.dt760_029.Q65PerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q65PerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q65PerPrecColumn), Me.dt760_029.Q65PerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q66 fields from here use the same pair of properties per column, each bound to the
        ''' column of the same name on dt760_029.
        ''' </summary>
        Public Property Q66IntPass() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q66IntPassColumn), Me.dt760_029.Q66IntPassColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q66IntPassColumn), Value, Me.dt760_029.Q66IntPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q66IntPass(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q66IntPassColumn), Me.dt760_029.Q66IntPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q66IntAtt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q66IntAttColumn), Me.dt760_029.Q66IntAttColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q66IntAttColumn), Value, Me.dt760_029.Q66IntAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q66IntAtt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q66IntAttColumn), Me.dt760_029.Q66IntAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and the setter both go through Q66AROLResiduoColumn, so a value written here
        ''' is read back by either form of the property. What the read returns still depends on what
        ''' GetFieldlong does with the flag.
        ''' </summary>
        Public Property Q66AROLResiduo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q66AROLResiduoColumn), Me.dt760_029.Q66AROLResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q66AROLResiduoColumn), Value, Me.dt760_029.Q66AROLResiduoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q66AROLResiduo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q66AROLResiduoColumn), Me.dt760_029.Q66AROLResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q66AIntPass() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q66AIntPassColumn), Me.dt760_029.Q66AIntPassColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q66AIntPassColumn), Value, Me.dt760_029.Q66AIntPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q66AIntPass(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q66AIntPassColumn), Me.dt760_029.Q66AIntPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q66AIntPassDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q66AIntPassDedColumn), Me.dt760_029.Q66AIntPassDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q66AIntPassDedColumn), Value, Me.dt760_029.Q66AIntPassDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q66AIntPassDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q66AIntPassDedColumn), Me.dt760_029.Q66AIntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q66AEccedenza() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q66AEccedenzaColumn), Me.dt760_029.Q66AEccedenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q66AEccedenzaColumn), Value, Me.dt760_029.Q66AEccedenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q66AEccedenza(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q66AEccedenzaColumn), Me.dt760_029.Q66AEccedenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The two Q80 columns keep the Long pattern unchanged, including a bolNegative overload
        ''' each.
        ''' </summary>
        Public Property Q80MaggCor() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q80MaggCorColumn), Me.dt760_029.Q80MaggCorColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q80MaggCorColumn), Value, Me.dt760_029.Q80MaggCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q80MaggCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q80MaggCorColumn), Me.dt760_029.Q80MaggCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q80Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q80ImpColumn), Me.dt760_029.Q80ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.Q80ImpColumn), Value, Me.dt760_029.Q80ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q80Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q80ImpColumn), Me.dt760_029.Q80ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Calc_Ires is read with GetFieldShort, which takes only the cell and the column name and
        ''' no flag, so this column has no bolNegative overload. The setter still uses the same
        ''' SetField call as the Long fields, passing a Short value.
        ''' </summary>
        Public Property Calc_Ires() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.Calc_IresColumn), Me.dt760_029.Calc_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_029.Calc_IresColumn), Value, Me.dt760_029.Calc_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The N1 fields from here to the end of the class return to the Long pattern, with a
        ''' read-write property and a bolNegative overload for each column.
        ''' </summary>
        Public Property N1DaRF66_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRF66_IresColumn), Me.dt760_029.N1DaRF66_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N1DaRF66_IresColumn), Value, Me.dt760_029.N1DaRF66_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every overload in the class, this property only forwards bolNegative to
        ''' GetFieldlong. How the flag changes the returned number is decided inside that helper,
        ''' not here.
        ''' </summary>
        Public ReadOnly Property N1DaRF66_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRF66_IresColumn), Me.dt760_029.N1DaRF66_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRF_IresColumn), Me.dt760_029.N1DaRF_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N1DaRF_IresColumn), Value, Me.dt760_029.N1DaRF_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRF_IresColumn), Me.dt760_029.N1DaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRF73_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRF73_IresColumn), Me.dt760_029.N1DaRF73_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N1DaRF73_IresColumn), Value, Me.dt760_029.N1DaRF73_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRF73_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRF73_IresColumn), Me.dt760_029.N1DaRF73_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRJ_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRJ_IresColumn), Me.dt760_029.N1DaRJ_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N1DaRJ_IresColumn), Value, Me.dt760_029.N1DaRJ_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRJ_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRJ_IresColumn), Me.dt760_029.N1DaRJ_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRH7c2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRH7c2_IresColumn), Me.dt760_029.N1DaRH7c2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N1DaRH7c2_IresColumn), Value, Me.dt760_029.N1DaRH7c2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRH7c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRH7c2_IresColumn), Me.dt760_029.N1DaRH7c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRH7c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRH7c1_IresColumn), Me.dt760_029.N1DaRH7c1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_029.N1DaRH7c1_IresColumn), Value, Me.dt760_029.N1DaRH7c1_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other overloads, a caller that wants the flag off can use the parameterless
        ''' N1DaRH7c1_Ires, which is the same as passing False.
        ''' </summary>
        Public ReadOnly Property N1DaRH7c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRH7c1_IresColumn), Me.dt760_029.N1DaRH7c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
