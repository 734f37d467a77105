' Extends the row type of the ds760_199 data set with typed properties, each bound to one column
' of the dt760_199 table and grouped by the prefixes S156 to S164. Every getter reads this row's
' cell through the indexer Me(column). It passes that cell and the column's name to a base helper
' chosen by the property type: GetFieldString for String, GetFieldShort for Short and GetFieldlong
' for Long. Every setter hands the current cell, the new value and the column name to the
' inherited SetField, so all writes go through one base method. Each Long field also has a
' read-only overload taking bolNegative, while the plain getter passes False. No property reads or
' writes another, so the groups share no state and need no order of calls.
Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " S156CodFis "
        ''' <summary>
        ''' String column opening the S156 group. How an empty or missing cell becomes a String is
        ''' decided inside GetFieldString, not in this property.
        ''' </summary>
        Public Property S156CodFis() As String
            Get
                ' Me(...) takes the raw cell of this row. The column object comes from dt760_199,
                ' so the getter and setter below always address the same cell.
                Return GetFieldString(Me(Me.dt760_199.S156CodFisColumn), Me.dt760_199.S156CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the current cell, the new value and the column name. The
                ' property itself assigns nothing, so any check on the value is left to the base
                ' class.
                SetField(Me(Me.dt760_199.S156CodFisColumn), Value, Me.dt760_199.S156CodFisColumn.ColumnName)
            End Set
        End Property
#End Region ' S156CodFis

#Region " S156Erogazioni "
        ''' <summary>
        ''' Same result as S156Erogazioni(False): both call GetFieldlong on the same column and
        ''' differ only in the flag, which is fixed to False here.
        ''' </summary>
        Public Property S156Erogazioni() As Long
            Get
                ' The third argument is the sign flag. The parameterless form always sends False,
                ' matching every other plain Long getter in this class.
                Return GetFieldlong(Me(Me.dt760_199.S156ErogazioniColumn), Me.dt760_199.S156ErogazioniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes always use this parameterless form, because the bolNegative overload
                ' below has no setter.
                SetField(Me(Me.dt760_199.S156ErogazioniColumn), Value, Me.dt760_199.S156ErogazioniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload. The caller's bolNegative goes unchanged to GetFieldlong, so for
        ''' example S156Erogazioni(True) differs from S156Erogazioni only in that argument.
        ''' </summary>
        Public ReadOnly Property S156Erogazioni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S156ErogazioniColumn), Me.dt760_199.S156ErogazioniColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region ' S156Erogazioni

#Region " S156Detraz "
        ''' <summary>
        ''' S156 holds only a code, an amount and bridator deduction. It has no identifier or type
        ''' fields, unlike the S160 to S162 groups.
        ''' </summary>
        Public Property S156Detraz() As Long
            Get
                ' Reads the S156 amount with the same False flag as S156Erogazioni, so the two
                ' S156 amounts are treated alike unless a caller picks the overload.
                Return GetFieldlong(Me(Me.dt760_199.S156DetrazColumn), Me.dt760_199.S156DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Stores the Long as given. Nothing here checks it against S156Erogazioni or any
                ' total.
                SetField(Me(Me.dt760_199.S156DetrazColumn), Value, Me.dt760_199.S156DetrazColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S156Detraz(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only companion of S156Detraz. It uses the same column and forwards
                ' bolNegative as passed.
                Return GetFieldlong(Me(Me.dt760_199.S156DetrazColumn), Me.dt760_199.S156DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region ' S156Detraz

#Region " S160CodFis "
        ''' <summary>
        ''' S160 opens the first of three groups that share the same six columns (S160, S161 and
        ''' S162). Each property names its own column twice, once for the cell and once for
        ''' ColumnName. If a block is copied without renaming both references, it would read one
        ''' group's cell under another group's name.
        ''' </summary>
        Public Property S160CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt760_199.S160CodFisColumn), Me.dt760_199.S160CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_199.S160CodFisColumn), Value, Me.dt760_199.S160CodFisColumn.ColumnName)
            End Set
        End Property
#End Region ' S160CodFis

#Region " S160CodIdent "
        ''' <summary>
        ''' Text identifier of the S160 group. It is read and written through the same String
        ''' helpers as S160CodFis.
        ''' </summary>
        Public Property S160CodIdent() As String
            Get
                Return GetFieldString(Me(Me.dt760_199.S160CodIdentColumn), Me.dt760_199.S160CodIdentColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_199.S160CodIdentColumn), Value, Me.dt760_199.S160CodIdentColumn.ColumnName)
            End Set
        End Property
#End Region ' S160CodIdent

#Region " S160InvDiretto "
        ''' <summary>
        ''' Short columns use GetFieldShort, which takes no sign flag. For that reason there is no
        ''' bolNegative overload for InvDiretto or TipoStartUp.
        ''' </summary>
        Public Property S160InvDiretto() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_199.S160InvDirettoColumn), Me.dt760_199.S160InvDirettoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Any Short value reaches SetField, because the property applies no range check.
                SetField(Me(Me.dt760_199.S160InvDirettoColumn), Value, Me.dt760_199.S160InvDirettoColumn.ColumnName)
            End Set
        End Property
#End Region ' S160InvDiretto

#Region " S160TipoStartUp "
        ''' <summary>
        ''' Second Short field of the group. It is handled exactly like S160InvDiretto, with no
        ''' overload and no validation in the property.
        ''' </summary>
        Public Property S160TipoStartUp() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_199.S160TipoStartUpColumn), Me.dt760_199.S160TipoStartUpColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_199.S160TipoStartUpColumn), Value, Me.dt760_199.S160TipoStartUpColumn.ColumnName)
            End Set
        End Property
#End Region ' S160TipoStartUp

#Region " S160Investimento "
        ''' <summary>
        ''' First Long amount of the S160 group. The plain getter fixes the sign flag to False, like
        ''' every other parameterless Long getter.
        ''' </summary>
        Public Property S160Investimento() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S160InvestimentoColumn), Me.dt760_199.S160InvestimentoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The value goes to SetField unchanged. Any rounding or sign handling happens only
                ' in the base helpers.
                SetField(Me(Me.dt760_199.S160InvestimentoColumn), Value, Me.dt760_199.S160InvestimentoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Lets a caller choose the sign flag when reading S160Investimento. The stored value is
        ''' not changed by the call.
        ''' </summary>
        Public ReadOnly Property S160Investimento(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S160InvestimentoColumn), Me.dt760_199.S160InvestimentoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region ' S160Investimento

#Region " S160DedDetra "
        ''' <summary>
        ''' Second Long amount of the S160 group. It follows the same read and write path as
        ''' S160Investimento.
        ''' </summary>
        Public Property S160DedDetra() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S160DedDetraColumn), Me.dt760_199.S160DedDetraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S160DedDetraColumn), Value, Me.dt760_199.S160DedDetraColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only variant of S160DedDetra. It forwards bolNegative to GetFieldlong on the same
        ''' column.
        ''' </summary>
        Public ReadOnly Property S160DedDetra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S160DedDetraColumn), Me.dt760_199.S160DedDetraColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region ' S160DedDetra

#Region " S161CodFis "
        ''' <summary>
        ''' S161 repeats the S160 layout column for column, bound to the S161 columns of dt760_199.
        ''' </summary>
        Public Property S161CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt760_199.S161CodFisColumn), Me.dt760_199.S161CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_199.S161CodFisColumn), Value, Me.dt760_199.S161CodFisColumn.ColumnName)
            End Set
        End Property
#End Region ' S161CodFis

#Region " S161CodIdent "
        ''' <summary>
        ''' Identifier of the S161 group. It is independent of S160CodIdent, because each points at
        ''' its own column.
        ''' </summary>
        Public Property S161CodIdent() As String
            Get
                Return GetFieldString(Me(Me.dt760_199.S161CodIdentColumn), Me.dt760_199.S161CodIdentColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_199.S161CodIdentColumn), Value, Me.dt760_199.S161CodIdentColumn.ColumnName)
            End Set
        End Property
#End Region ' S161CodIdent

#Region " S161InvDiretto "
        ''' <summary>
        ''' Short field without a sign overload, as in the S160 group.
        ''' </summary>
        Public Property S161InvDiretto() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_199.S161InvDirettoColumn), Me.dt760_199.S161InvDirettoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_199.S161InvDirettoColumn), Value, Me.dt760_199.S161InvDirettoColumn.ColumnName)
            End Set
        End Property
#End Region ' S161InvDiretto

#Region " S161TipoStartUp "
        ''' <summary>
        ''' Short field. A new value is written through SetField with no check in the property.
        ''' </summary>
        Public Property S161TipoStartUp() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_199.S161TipoStartUpColumn), Me.dt760_199.S161TipoStartUpColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_199.S161TipoStartUpColumn), Value, Me.dt760_199.S161TipoStartUpColumn.ColumnName)
            End Set
        End Property
#End Region ' S161TipoStartUp

#Region " S161Investimento "
        ''' <summary>
        ''' Long amount of the S161 group. The plain getter passes False.
        ''' </summary>
        Public Property S161Investimento() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S161InvestimentoColumn), Me.dt760_199.S161InvestimentoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S161InvestimentoColumn), Value, Me.dt760_199.S161InvestimentoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for S161Investimento. It is read-only, so writes go through the
        ''' property above.
        ''' </summary>
        Public ReadOnly Property S161Investimento(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S161InvestimentoColumn), Me.dt760_199.S161InvestimentoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region ' S161Investimento

#Region " S161DedDetra "
        ''' <summary>
        ''' Second Long amount of the S161 group. Setting it leaves every other column of the row
        ''' untouched.
        ''' </summary>
        Public Property S161DedDetra() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S161DedDetraColumn), Me.dt760_199.S161DedDetraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S161DedDetraColumn), Value, Me.dt760_199.S161DedDetraColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards the caller's bolNegative for the S161DedDetra column.
        ''' </summary>
        Public ReadOnly Property S161DedDetra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S161DedDetraColumn), Me.dt760_199.S161DedDetraColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region ' S161DedDetra

#Region " S162CodFis "
        ''' <summary>
        ''' S162 is the last of the three identical groups, bound to the S162 columns.
        ''' </summary>
        Public Property S162CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt760_199.S162CodFisColumn), Me.dt760_199.S162CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_199.S162CodFisColumn), Value, Me.dt760_199.S162CodFisColumn.ColumnName)
            End Set
        End Property
#End Region ' S162CodFis

#Region " S162CodIdent "
        ''' <summary>
        ''' Identifier of the S162 group, read and written as String.
        ''' </summary>
        Public Property S162CodIdent() As String
            Get
                Return GetFieldString(Me(Me.dt760_199.S162CodIdentColumn), Me.dt760_199.S162CodIdentColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_199.S162CodIdentColumn), Value, Me.dt760_199.S162CodIdentColumn.ColumnName)
            End Set
        End Property
#End Region ' S162CodIdent

#Region " S162InvDiretto "
        ''' <summary>
        ''' Short field of the S162 group, with no sign overload.
        ''' </summary>
        Public Property S162InvDiretto() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_199.S162InvDirettoColumn), Me.dt760_199.S162InvDirettoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_199.S162InvDirettoColumn), Value, Me.dt760_199.S162InvDirettoColumn.ColumnName)
            End Set
        End Property
#End Region ' S162InvDiretto

#Region " S162TipoStartUp "
        ''' <summary>
        ''' Short field of the S162 group, passed to SetField unchanged.
        ''' </summary>
        Public Property S162TipoStartUp() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_199.S162TipoStartUpColumn), Me.dt760_199.S162TipoStartUpColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_199.S162TipoStartUpColumn), Value, Me.dt760_199.S162TipoStartUpColumn.ColumnName)
            End Set
        End Property
#End Region ' S162TipoStartUp

#Region " S162Investimento "
        ''' <summary>
        ''' Long amount of the S162 group, read with the flag False.
        ''' </summary>
        Public Property S162Investimento() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S162InvestimentoColumn), Me.dt760_199.S162InvestimentoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S162InvestimentoColumn), Value, Me.dt760_199.S162InvestimentoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that forwards bolNegative for the S162Investimento column.
        ''' </summary>
        Public ReadOnly Property S162Investimento(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S162InvestimentoColumn), Me.dt760_199.S162InvestimentoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region ' S162Investimento

#Region " S162DedDetra "
        ''' <summary>
        ''' Second Long amount of the S162 group.
        ''' </summary>
        Public Property S162DedDetra() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S162DedDetraColumn), Me.dt760_199.S162DedDetraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S162DedDetraColumn), Value, Me.dt760_199.S162DedDetraColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards the caller's sign flag for the S162DedDetra column.
        ''' </summary>
        Public ReadOnly Property S162DedDetra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S162DedDetraColumn), Me.dt760_199.S162DedDetraColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region ' S162DedDetra

#Region " S163CodFis "
        ''' <summary>
        ''' S163 carries a code and a single Long amount. It has fewer fields than the S160 to S162
        ''' groups and one fewer amount than S156.
        ''' </summary>
        Public Property S163CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt760_199.S163CodFisColumn), Me.dt760_199.S163CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_199.S163CodFisColumn), Value, Me.dt760_199.S163CodFisColumn.ColumnName)
            End Set
        End Property
#End Region ' S163CodFis

#Region " S163Eccedenza "
        ''' <summary>
        ''' The only amount of the S163 group. The plain getter passes False, like the others.
        ''' </summary>
        Public Property S163Eccedenza() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S163EccedenzaColumn), Me.dt760_199.S163EccedenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S163EccedenzaColumn), Value, Me.dt760_199.S163EccedenzaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that forwards bolNegative for the S163Eccedenza column.
        ''' </summary>
        Public ReadOnly Property S163Eccedenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S163EccedenzaColumn), Me.dt760_199.S163EccedenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region ' S163Eccedenza

#Region " S164TotDet "
        ''' <summary>
        ''' This total is stored and read as bridator own column. Nothing in this class derives it from
        ''' the S156 to S163 amounts, so it changes only when set directly.
        ''' </summary>
        Public Property S164TotDet() As Long
            Get
                ' Reads the stored total with the sign flag False. Callers wanting another
                ' treatment use the overload below.
                Return GetFieldlong(Me(Me.dt760_199.S164TotDetColumn), Me.dt760_199.S164TotDetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Goes through SetField like every other field. No other property in this class
                ' calls this setter.
                SetField(Me(Me.dt760_199.S164TotDetColumn), Value, Me.dt760_199.S164TotDetColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S164TotDet(ByVal bolNegative As Boolean) As Long
            Get
                ' Same column as S164TotDet, with the sign flag supplied by the caller.
                Return GetFieldlong(Me(Me.dt760_199.S164TotDetColumn), Me.dt760_199.S164TotDetColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region ' S164TotDet
    End Class '_760_199Row
End Class 'ds760_199
