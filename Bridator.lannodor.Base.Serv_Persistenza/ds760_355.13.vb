' Exposes single cells of one data row as typed properties. Each getter passes the row's current
' value for a column, together with that column's name, to GetFieldlong or GetFieldString from the
' base row class. Each setter passes the current value, the new value and the name to SetField.
' Column objects are looked up on dt760_355, so a property is tied to its column only through that
' lookup, and no state is kept in this class. Every Long column except Val63 has a plain
' read/write property that always passes False as the flag, plus a read-only overload that passes
' the caller's bolNegative flag through unchanged. No property reads or writes any column but its
' own.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_355
    Inherits DataSetBase

    Public Partial Class _760_355Row
        Inherits DataRowBase

#Region "Classe F31_AltreVarAum_e_Sic"

#Region "Classe F31_VarAum1Row"
        ''' <summary>
        ''' Classe generata in automatico che rappresenta le colonne relative alla:
        '''TABELLA 31    "Pagina 3 Quadro F - Codici Variazioni 
        '''                         In Aumento da Indicare nella Dichiarazione"
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal63(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only, and the only reader for this column here takes an explicit flag. The
                ' flag goes straight to GetFieldlong with the raw cell value and the column name,
                ' so how it changes the result is decided in that helper, not in this row class.
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal63Column), dt760_355.F31_VarAumVal63Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Codes are kept as strings. This property adds no trimming or validation of bridator own; the
        ''' value goes to SetField as given.
        ''' </summary>
        Public Property F31_VarAumCod65() As String
            Get
                ' Me(column) uses the DataRow indexer to fetch the current cell value as Object.
                ' GetFieldString turns it into the returned string, so an empty or null cell is
                ' converted by that helper's rules, not by code here.
                Return GetFieldString(Me(dt760_355.F31_VarAumCod65Column), dt760_355.F31_VarAumCod65Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The current cell value goes in first, the new value second and the column name
                ' last. Any actual write into the row, and whatever change tracking comes with it,
                ' happens inside SetField.
                SetField(Me(dt760_355.F31_VarAumCod65Column), Value, dt760_355.F31_VarAumCod65Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain read/write form of the amount. VB picks the property by its argument list, so
        ''' F31_VarAumVal65 = 1200 reaches this setter, while F31_VarAumVal65(True) picks the
        ''' read-only overload below.
        ''' </summary>
        Public Property F31_VarAumVal65() As Long
            Get
                ' The fixed False makes this getter match the overload called with False:
                ' F31_VarAumVal65 and F31_VarAumVal65(False) run the identical GetFieldlong call
                ' with the same three arguments.
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal65Column), dt760_355.F31_VarAumVal65Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is already a Long, so the caller's number reaches SetField with no sign
                ' handling here. The bolNegative choice exists only on the read side.
                SetField(Me(dt760_355.F31_VarAumVal65Column), Value, dt760_355.F31_VarAumVal65Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for reads that need a sign choice. It has no setter, so every write to this
        ''' column goes through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal65(ByVal bolNegative As Boolean) As Long
            Get
                ' Same cell and column name as the plain getter; only the third argument differs,
                ' so the two readers can differ only by what GetFieldlong does with the flag.
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal65Column), dt760_355.F31_VarAumVal65Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Codes and amounts come in pairs sharing a number (65, 66, 67, 68, 99). Each pair uses
        ''' two separate columns, so setting a code never changes bridator amount, or the reverse.
        ''' </summary>
        Public Property F31_VarAumCod66() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod66Column), dt760_355.F31_VarAumCod66Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_355.F31_VarAumCod66Column), Value, dt760_355.F31_VarAumCod66Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as pair 65: the amount reads with False and stores the Long as given. The
        ''' code string in F31_VarAumCod66 is not touched by any of it.
        ''' </summary>
        Public Property F31_VarAumVal66() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal66Column), dt760_355.F31_VarAumVal66Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F31_VarAumVal66Column), Value, dt760_355.F31_VarAumVal66Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal66(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal66Column), dt760_355.F31_VarAumVal66Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Neither the code nor its amount checks the other. A code may be stored with a zero
        ''' amount, or an amount with no code, and nothing in this class rejects either case.
        ''' </summary>
        Public Property F31_VarAumCod67() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod67Column), dt760_355.F31_VarAumCod67Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_355.F31_VarAumCod67Column), Value, dt760_355.F31_VarAumCod67Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal67() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal67Column), dt760_355.F31_VarAumVal67Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F31_VarAumVal67Column), Value, dt760_355.F31_VarAumVal67Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal67(ByVal bolNegative As Boolean) As Long
            Get
                ' The bolNegative value comes from the caller each time. No flag is remembered
                ' between calls, so two reads with different flags can return different numbers
                ' from one unchanged cell.
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal67Column), dt760_355.F31_VarAumVal67Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod68() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod68Column), dt760_355.F31_VarAumCod68Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_355.F31_VarAumCod68Column), Value, dt760_355.F31_VarAumCod68Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal68() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal68Column), dt760_355.F31_VarAumVal68Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F31_VarAumVal68Column), Value, dt760_355.F31_VarAumVal68Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal68(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal68Column), dt760_355.F31_VarAumVal68Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Pair 99 uses the same two-column layout. The number in the property name is the only
        ''' thing linking F31_VarAumCod99 with F31_VarAumVal99.
        ''' </summary>
        Public Property F31_VarAumCod99() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod99Column), dt760_355.F31_VarAumCod99Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_355.F31_VarAumCod99Column), Value, dt760_355.F31_VarAumCod99Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal99() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal99Column), dt760_355.F31_VarAumVal99Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing 99's amount updates only its own column. A total kept elsewhere in this
                ' row keeps its old value until a caller sets it too.
                SetField(Me(dt760_355.F31_VarAumVal99Column), Value, dt760_355.F31_VarAumVal99Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal99(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal99Column), dt760_355.F31_VarAumVal99Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The total has bridator own column and is stored as written. Nothing here adds up the coded
        ''' amounts above, so the total does not follow changes to them.
        ''' </summary>
        Public Property F31_AltreVarAumTOT() As Long
            Get
                ' Read with a fixed False like the other plain getters. Callers that want the
                ' total under a sign choice use the overload below with bolNegative.
                Return GetFieldlong(Me(dt760_355.F31_AltreVarAumTOTColumn), dt760_355.F31_AltreVarAumTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F31_AltreVarAumTOTColumn), Value, dt760_355.F31_AltreVarAumTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_AltreVarAumTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_AltreVarAumTOTColumn), dt760_355.F31_AltreVarAumTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

        ''' <summary>
        ''' Separate column from F31_AltreVarAumTOT. Writing one total leaves the other as it was,
        ''' so any relation between them is up to the callers that set them.
        ''' </summary>
        Public Property F32_VarAumTOT() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F32_VarAumTOTColumn), dt760_355.F32_VarAumTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F32_VarAumTOTColumn), Value, dt760_355.F32_VarAumTOTColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sign-aware reader for the F32 total, built the same way as the F31 one. It reads only
        ''' F32_VarAumTOTColumn, never the F31 columns.
        ''' </summary>
        Public ReadOnly Property F32_VarAumTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F32_VarAumTOTColumn), dt760_355.F32_VarAumTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Classe F34_PlusvDimRow"
        ''' <summary>
        ''' Classe generata in automatico che rappresenta le colonne relative alla:
        '''TABELLA 34    "Pagina 3 Quadro F - Plusvalenze senza impostazione delle 
        '''                         minusvalenze esercizio corr. ID = 999 "
        ''' </summary>
        Public Property F34_PlusvDim_c1() As Long
            Get
                ' F34 has two amounts, F34_PlusvDim_c1 and F34_PlusvDim, each in its own column.
                ' Setting one, say to 300, leaves the other's stored value unchanged.
                Return GetFieldlong(Me(dt760_355.F34_PlusvDim_c1Column), dt760_355.F34_PlusvDim_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F34_PlusvDim_c1Column), Value, dt760_355.F34_PlusvDim_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F34_PlusvDim_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F34_PlusvDim_c1Column), dt760_355.F34_PlusvDim_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second F34 amount. It is not derived from F34_PlusvDim_c1; both are plain stores that
        ''' callers fill in separately.
        ''' </summary>
        Public Property F34_PlusvDim() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F34_PlusvDimColumn), dt760_355.F34_PlusvDimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F34_PlusvDimColumn), Value, dt760_355.F34_PlusvDimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F34_PlusvDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F34_PlusvDimColumn), dt760_355.F34_PlusvDimColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Classe F35_ContrDimRow"
        ''' <summary>
        ''' Classe generata in automatico che rappresenta le colonne relative alla:
        '''TABELLA 35    "Pagina 3 Quadro F - contributo di solidarietà del 3% su plusvalenze
        '''                          > euro 5 milioni Art Legge n°  ultimo rigo "
        ''' </summary>
        Public Property F35_ContrDim() As Long
            Get
                ' Stored as a plain Long. No percentage or threshold is applied here, so the
                ' amount the caller computes is exactly what SetField receives.
                Return GetFieldlong(Me(dt760_355.F35_ContrDimColumn), dt760_355.F35_ContrDimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F35_ContrDimColumn), Value, dt760_355.F35_ContrDimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F35_ContrDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F35_ContrDimColumn), dt760_355.F35_ContrDimColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Classe F36_UtiParRow"
        ''' <summary>
        ''' Classe generata in automatico che rappresenta le colonne relative alla:
        '''TABELLA 36    "Pagina 3 Quadro F - Utili attribuiti agli aderenti al Consorzio/Gruppo paritetico 
        '''                         ultima riga"
        ''' </summary>
        Public Property F36_UtiPar() As Long
            Get
                ' Single-column table. The read/write property and its bolNegative overload share
                ' one column, so both readers start from the same stored value.
                Return GetFieldlong(Me(dt760_355.F36_UtiParColumn), dt760_355.F36_UtiParColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F36_UtiParColumn), Value, dt760_355.F36_UtiParColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F36_UtiPar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F36_UtiParColumn), dt760_355.F36_UtiParColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Classe F37_PerdMarittUnicoRow"
        ''' <summary>
        ''' Classe generata in automatico che rappresenta le colonne relative alla:
        '''TABELLA 37    "Pagina 3 Quadro F - Perdite marittime residue pregresse relative al tonnaggio netto"
        ''' </summary>
        Public Property F37_PerdMarittUnico() As Long
            Get
                ' Like the other single-value tables, this is a pass-through: reading gives
                ' GetFieldlong's result, writing gives the Long to SetField, and neither step
                ' looks at other columns.
                Return GetFieldlong(Me(dt760_355.F37_PerdMarittUnicoColumn), dt760_355.F37_PerdMarittUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F37_PerdMarittUnicoColumn), Value, dt760_355.F37_PerdMarittUnicoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F37_PerdMarittUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F37_PerdMarittUnicoColumn), dt760_355.F37_PerdMarittUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Classe F38_UtiTraspUnicoRow"
        ''' <summary>
        ''' Classe generata in automatico che rappresenta le colonne relative alla:
        '''TABELLA 38    "Pagina 3 Quadro F - Ammontare delle obbligazioni trasparenti"
        ''' </summary>
        Public Property F38_UtiTraspUnico() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F38_UtiTraspUnicoColumn), dt760_355.F38_UtiTraspUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Any negative or zero Long is passed on as given. Range checks, if any, are left
                ' to SetField, since this setter adds none.
                SetField(Me(dt760_355.F38_UtiTraspUnicoColumn), Value, dt760_355.F38_UtiTraspUnicoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F38_UtiTraspUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F38_UtiTraspUnicoColumn), dt760_355.F38_UtiTraspUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Classe F39_ProvImmNoStrumRow"
        ''' <summary>
        ''' Classe generata in automatico che rappresenta le colonne relative alla:
        '''TABELLA 39    "Pagina 3 Quadro F - Importo plusvalenze del 2003 ex 13 Bis  ultima riga"
        ''' </summary>
        Public Property F39_ProvImmNoStrum() As Long
            Get
                ' Same two-reader shape as the tables above. Only the column object fetched from
                ' dt760_355 changes, so copying this block for a new column means changing that
                ' lookup in all four places.
                Return GetFieldlong(Me(dt760_355.F39_ProvImmNoStrumColumn), dt760_355.F39_ProvImmNoStrumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F39_ProvImmNoStrumColumn), Value, dt760_355.F39_ProvImmNoStrumColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F39_ProvImmNoStrum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F39_ProvImmNoStrumColumn), dt760_355.F39_ProvImmNoStrumColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Classe F40_UtiCompTOTRow"
        ''' <summary>
        ''' Classe generata in automatico che rappresenta le colonne relative alla:
        '''TABELLA 40    "Pagina 3 Quadro F - Perdita incapienza beneficio utili perc. compens. 
        '''                         (ID = 999)"
        ''' </summary>
        Public Property F40_UtiCompTOT() As Long
            Get
                ' Named as a total but holds only what is written to it. No property in this class
                ' adds other columns into it.
                Return GetFieldlong(Me(dt760_355.F40_UtiCompTOTColumn), dt760_355.F40_UtiCompTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F40_UtiCompTOTColumn), Value, dt760_355.F40_UtiCompTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F40_UtiCompTOT(ByVal bolNegative As Boolean) As Long
            Get
                ' Last sign-aware reader in the row. Like every overload here, it returns exactly
                ' what GetFieldlong gives for the flag, with no further adjustment.
                Return GetFieldlong(Me(dt760_355.F40_UtiCompTOTColumn), dt760_355.F40_UtiCompTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region
    End Class

End Class
