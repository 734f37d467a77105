' Extends a typed dataset with a row class whose properties read and write single columns through
' helpers inherited from the framework base row. Each getter takes the row's current value for a
' column, found through the column objects held by dt760_199, and passes it with the column name
' to GetFieldString, GetFieldlong or GetFieldShort. Each setter hands SetField the current cell,
' the new value and the column name. Long columns are exposed twice: a read/write property that
' always passes False as the third argument, and a read-only overload that lets the caller choose
' that flag. The S75 and S76 groups share most of their columns, and the S77 group mixes Short and
' Long columns.
Imports Bridator.Framework.Base

Partial Public Class ds760_199
    Inherits Serv_DefBase.DataSetBase


    Partial Public Class _760_199Row
        Inherits Serv_DefBase.DataRowBase


        ''' <summary>
        ''' String columns go through GetFieldString with no flag. How an empty or null cell becomes
        ''' a string is decided in that inherited helper, not in this property.
        ''' </summary>
        Public Property S75Denom1() As String
            Get
                ' The cell value and the column name both come from the same column object on
                ' dt760_199, so the helper always reports the column it actually read.
                Return Me.GetFieldString(Me(Me.dt760_199.S75Denom1Column), Me.dt760_199.S75Denom1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField gets the cell's current value as well as the new one and the column
                ' name. Any conversion or checking happens in that inherited method, so this
                ' setter adds no rules of its own.
                Me.SetField(Me(Me.dt760_199.S75Denom1Column), Value, Me.dt760_199.S75Denom1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same string pattern as S75Denom1. Renaming the column means changing both the indexer
        ''' argument and the ColumnName source, which here are the same column object.
        ''' </summary>
        Public Property S75SoggNoRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S75SoggNoResColumn), Me.dt760_199.S75SoggNoResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_199.S75SoggNoResColumn), Value, Me.dt760_199.S75SoggNoResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter reads exactly like the overload below called with False, so the
        ''' two agree whenever the caller passes False. The setter exists only here, because the
        ''' overload is read-only.
        ''' </summary>
        Public Property S75UtiDistr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S75UtiDistrColumn), Me.dt760_199.S75UtiDistrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S75UtiDistrColumn), Value, Me.dt760_199.S75UtiDistrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards the caller's flag unchanged to GetFieldlong. It can
        ''' share the property name because its parameter list differs. Both versions must keep
        ''' pointing at the same column.
        ''' </summary>
        Public ReadOnly Property S75UtiDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S75UtiDistrColumn), Me.dt760_199.S75UtiDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the S75UtiDistr shape: a read/write property with the flag fixed to False plus a
        ''' flagged read-only overload. Adding a new Long column means adding both.
        ''' </summary>
        Public Property S75R2_SalIni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S75R2_SalIniColumn), Me.dt760_199.S75R2_SalIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S75R2_SalIniColumn), Value, Me.dt760_199.S75R2_SalIniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading S75R2_SalIni(False) gives the same value as the plain S75R2_SalIni property.
        ''' Only a True argument can give a different result.
        ''' </summary>
        Public ReadOnly Property S75R2_SalIni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S75R2_SalIniColumn), Me.dt760_199.S75R2_SalIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another Long column of the S75 group, with the same two-property pair.
        ''' </summary>
        Public Property S75R2_ImpAppl() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S75R2_ImpApplColumn), Me.dt760_199.S75R2_ImpApplColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S75R2_ImpApplColumn), Value, Me.dt760_199.S75R2_ImpApplColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag only reaches GetFieldlong. It has no effect on writing, which always goes
        ''' through the single setter above.
        ''' </summary>
        Public ReadOnly Property S75R2_ImpAppl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S75R2_ImpApplColumn), Me.dt760_199.S75R2_ImpApplColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pair as the other S75R2 columns, bound to its own column object.
        ''' </summary>
        Public Property S75R2_Com6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S75R2_Com6Column), Me.dt760_199.S75R2_Com6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S75R2_Com6Column), Value, Me.dt760_199.S75R2_Com6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S75R2_Com6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S75R2_Com6Column), Me.dt760_199.S75R2_Com6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pair, bound to the S75R2_Com7 column.
        ''' </summary>
        Public Property S75R2_Com7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S75R2_Com7Column), Me.dt760_199.S75R2_Com7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S75R2_Com7Column), Value, Me.dt760_199.S75R2_Com7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S75R2_Com7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S75R2_Com7Column), Me.dt760_199.S75R2_Com7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Long column of the S75 group. The S76 properties below repeat the S75 column set
        ''' one for one, each bound to its own S76 column object.
        ''' </summary>
        Public Property S75R2_SalFin() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S75R2_SalFinColumn), Me.dt760_199.S75R2_SalFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S75R2_SalFinColumn), Value, Me.dt760_199.S75R2_SalFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read-only reader for the S75R2_SalFin column, built like the other overloads.
        ''' </summary>
        Public ReadOnly Property S75R2_SalFin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S75R2_SalFinColumn), Me.dt760_199.S75R2_SalFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S76Trasp and S76CodFis have no S75 counterpart in this class. The remaining S76
        ''' properties mirror the S75 ones.
        ''' </summary>
        Public Property S76Trasp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S76TraspColumn), Me.dt760_199.S76TraspColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_199.S76TraspColumn), Value, Me.dt760_199.S76TraspColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain string column. It is read and written with the same helpers as the other string
        ''' properties.
        ''' </summary>
        Public Property S76CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S76CodFisColumn), Me.dt760_199.S76CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_199.S76CodFisColumn), Value, Me.dt760_199.S76CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Mirrors S75Denom1 but reads the S76 column. Copying code between groups needs care,
        ''' because each property must name its own group's column in both places.
        ''' </summary>
        Public Property S76Denom1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S76Denom1Column), Me.dt760_199.S76Denom1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_199.S76Denom1Column), Value, Me.dt760_199.S76Denom1Column.ColumnName)
            End Set
        End Property

        Public Property S76SoggNoRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S76SoggNoResColumn), Me.dt760_199.S76SoggNoResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_199.S76SoggNoResColumn), Value, Me.dt760_199.S76SoggNoResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here on, each S76 Long column has the same read/write property plus flagged
        ''' read-only overload as its S75 counterpart.
        ''' </summary>
        Public Property S76UtiDistr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S76UtiDistrColumn), Me.dt760_199.S76UtiDistrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S76UtiDistrColumn), Value, Me.dt760_199.S76UtiDistrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S76UtiDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S76UtiDistrColumn), Me.dt760_199.S76UtiDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mirrors S75R2_SalIni on the S76 column.
        ''' </summary>
        Public Property S76R2_SalIni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S76R2_SalIniColumn), Me.dt760_199.S76R2_SalIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S76R2_SalIniColumn), Value, Me.dt760_199.S76R2_SalIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S76R2_SalIni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S76R2_SalIniColumn), Me.dt760_199.S76R2_SalIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mirrors S75R2_ImpAppl on the S76 column.
        ''' </summary>
        Public Property S76R2_ImpAppl() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S76R2_ImpApplColumn), Me.dt760_199.S76R2_ImpApplColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S76R2_ImpApplColumn), Value, Me.dt760_199.S76R2_ImpApplColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S76R2_ImpAppl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S76R2_ImpApplColumn), Me.dt760_199.S76R2_ImpApplColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mirrors S75R2_Com6 on the S76 column.
        ''' </summary>
        Public Property S76R2_Com6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S76R2_Com6Column), Me.dt760_199.S76R2_Com6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S76R2_Com6Column), Value, Me.dt760_199.S76R2_Com6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S76R2_Com6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S76R2_Com6Column), Me.dt760_199.S76R2_Com6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mirrors S75R2_Com7 on the S76 column.
        ''' </summary>
        Public Property S76R2_Com7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S76R2_Com7Column), Me.dt760_199.S76R2_Com7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S76R2_Com7Column), Value, Me.dt760_199.S76R2_Com7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S76R2_Com7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S76R2_Com7Column), Me.dt760_199.S76R2_Com7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last S76 Long column, with the same pair of properties.
        ''' </summary>
        Public Property S76R2_SalFin() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S76R2_SalFinColumn), Me.dt760_199.S76R2_SalFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S76R2_SalFinColumn), Value, Me.dt760_199.S76R2_SalFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged reader for S76R2_SalFin. Like every overload here, it passes the flag through
        ''' untouched.
        ''' </summary>
        Public ReadOnly Property S76R2_SalFin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S76R2_SalFinColumn), Me.dt760_199.S76R2_SalFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns use GetFieldShort, which takes no flag, so there is no read-only overload.
        ''' The setter still goes through the shared SetField helper.
        ''' </summary>
        Public Property S77Numc1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_199.S77Numc1Column), Me.dt760_199.S77Numc1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_199.S77Numc1Column), Value, Me.dt760_199.S77Numc1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S77 Long column with the usual pair: False is fixed in the read/write getter, and the
        ''' caller chooses the flag in the read-only overload.
        ''' </summary>
        Public Property S77Impc2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S77Impc2Column), Me.dt760_199.S77Impc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S77Impc2Column), Value, Me.dt760_199.S77Impc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S77Impc2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S77Impc2Column), Me.dt760_199.S77Impc2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another Short column. Like S77Numc1, it has a single read/write property and no flagged
        ''' variant.
        ''' </summary>
        Public Property S77Numc3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_199.S77Numc3Column), Me.dt760_199.S77Numc3Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_199.S77Numc3Column), Value, Me.dt760_199.S77Numc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last Long column of the class, built like S77Impc2.
        ''' </summary>
        Public Property S77Impc4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S77Impc4Column), Me.dt760_199.S77Impc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_199.S77Impc4Column), Value, Me.dt760_199.S77Impc4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged reader for S77Impc4. Calling it with False returns the same value as the plain
        ''' S77Impc4 getter.
        ''' </summary>
        Public ReadOnly Property S77Impc4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S77Impc4Column), Me.dt760_199.S77Impc4Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class


End Class
