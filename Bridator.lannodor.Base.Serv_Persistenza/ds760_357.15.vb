' Adds typed accessors to the ds760_357 row class for coded string fields, Long amounts and
' several total and income columns. Every accessor finds its column through the row's dt760_357
' table object and reads the raw cell with Me(column). It then hands that cell, together with the
' column's name, to the inherited helpers GetFieldString, GetFieldlong or SetField. Most Long
' columns come in two forms: a read-write property whose getter always passes False as the last
' argument, and a read-only overload that forwards the caller's bolNegative flag. The accessors
' keep no state beyond the row's own cells, so calls need no particular order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_357
    Inherits DataSetBase

    Partial Public Class _760_357Row

        Inherits DataRowBase

        ''' <summary>
        ''' Read-write form of an amount column. The getter passes a fixed False, so
        ''' row.F55_VarDimVal80 returns the same as row.F55_VarDimVal80(False).
        ''' </summary>
        Public Property F55_VarDimVal80() As Long
            Get
                ' Me(column) is the standard DataRow indexer and yields the cell's current value
                ' as Object; the column name is passed alongside, so the helper receives both the
                ' value and its name.
                Return GetFieldlong(Me(Me.dt760_357.F55_VarDimVal80Column), Me.dt760_357.F55_VarDimVal80Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter uses the same column object as the getter, so a value written here,
                ' say 1200, is the cell the next read of this property hands to GetFieldlong.
                SetField(Me(Me.dt760_357.F55_VarDimVal80Column), Value, Me.dt760_357.F55_VarDimVal80Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows properties to be overloaded by parameter list, so callers choose this form by
        ''' writing F55_VarDimVal80(True). It has no setter, so writes always go through the
        ''' parameterless property above.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal80(ByVal bolNegative As Boolean) As Long
            Get
                ' Same call as the plain getter except that the flag comes from the caller;
                ' whatever GetFieldlong does with the flag happens only on this path.
                Return GetFieldlong(Me(Me.dt760_357.F55_VarDimVal80Column), Me.dt760_357.F55_VarDimVal80Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' A code column read as a string. Unlike the Long columns it has no bolNegative overload,
        ''' because GetFieldString takes no flag.
        ''' </summary>
        Public Property F55_VarDimCod81() As String
            Get
                ' GetFieldString receives only the raw cell and the name, so what comes back for a
                ' DBNull cell is decided inside that helper.
                Return GetFieldString(Me(Me.dt760_357.F55_VarDimCod81Column), Me.dt760_357.F55_VarDimCod81Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Same SetField call as the amount setters but with a String value; the column's
                ' own DataType governs what the row will accept.
                SetField(Me(Me.dt760_357.F55_VarDimCod81Column), Value, Me.dt760_357.F55_VarDimCod81Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Val81 pairs with Cod81 by suffix only. Each accessor names just its own column object,
        ''' so the code and the value are read and written independently.
        ''' </summary>
        Public Property F55_VarDimVal81() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F55_VarDimVal81Column), Me.dt760_357.F55_VarDimVal81Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F55_VarDimVal81Column), Value, Me.dt760_357.F55_VarDimVal81Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-forwarding overload for Val81. A call with False gives the same result as the plain
        ''' property.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal81(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F55_VarDimVal81Column), Me.dt760_357.F55_VarDimVal81Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Each accessor names its column twice: once as the column object that indexes the row,
        ''' and once as its ColumnName string. Changing one without the other would read one column
        ''' while passing another column's name to the helper.
        ''' </summary>
        Public Property F55_VarDimCod82() As String
            Get
                Return GetFieldString(Me(Me.dt760_357.F55_VarDimCod82Column), Me.dt760_357.F55_VarDimCod82Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_357.F55_VarDimCod82Column), Value, Me.dt760_357.F55_VarDimCod82Column.ColumnName)
            End Set
        End Property


        Public Property F55_VarDimVal82() As Long
            Get
                ' Reading an unset row still goes through GetFieldlong; the shown code does no
                ' null check before the call.
                Return GetFieldlong(Me(Me.dt760_357.F55_VarDimVal82Column), Me.dt760_357.F55_VarDimVal82Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F55_VarDimVal82Column), Value, Me.dt760_357.F55_VarDimVal82Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for Val82, following the same pattern as the other flagged getters.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal82(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F55_VarDimVal82Column), Me.dt760_357.F55_VarDimVal82Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code 85 follows the same string pattern as codes 81 and 82; the suffixes jump from 82 to
        ''' 85 and then to 99.
        ''' </summary>
        Public Property F55_VarDimCod85() As String
            Get
                Return GetFieldString(Me(Me.dt760_357.F55_VarDimCod85Column), Me.dt760_357.F55_VarDimCod85Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_357.F55_VarDimCod85Column), Value, Me.dt760_357.F55_VarDimCod85Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Val85 read-write form, with the fixed False flag in the getter.
        ''' </summary>
        Public Property F55_VarDimVal85() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F55_VarDimVal85Column), Me.dt760_357.F55_VarDimVal85Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F55_VarDimVal85Column), Value, Me.dt760_357.F55_VarDimVal85Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True here instead of False is the only difference from the plain Val85 getter.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal85(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F55_VarDimVal85Column), Me.dt760_357.F55_VarDimVal85Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code 99 is the last of the code and value pairs before the totals.
        ''' </summary>
        Public Property F55_VarDimCod99() As String
            Get
                Return GetFieldString(Me(Me.dt760_357.F55_VarDimCod99Column), Me.dt760_357.F55_VarDimCod99Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_357.F55_VarDimCod99Column), Value, Me.dt760_357.F55_VarDimCod99Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Val99 read-write form; its setter writes only this column.
        ''' </summary>
        Public Property F55_VarDimVal99() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F55_VarDimVal99Column), Me.dt760_357.F55_VarDimVal99Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F55_VarDimVal99Column), Value, Me.dt760_357.F55_VarDimVal99Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-forwarding overload for Val99.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal99(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F55_VarDimVal99Column), Me.dt760_357.F55_VarDimVal99Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This total is a column of bridator own. Setting any of the code and value pairs above leaves
        ''' it unchanged, so callers must keep it in step themselves.
        ''' </summary>
        Public Property F55_AltreVarDimTOT() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F55_AltreVarDimTOTColumn), Me.dt760_357.F55_AltreVarDimTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F55_AltreVarDimTOTColumn), Value, Me.dt760_357.F55_AltreVarDimTOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload for the stored total. A caller that needs the flag applied to the total must
        ''' use this form, because the plain getter always passes False.
        ''' </summary>
        Public ReadOnly Property F55_AltreVarDimTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F55_AltreVarDimTOTColumn), Me.dt760_357.F55_AltreVarDimTOTColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The F56 total follows the same two-form pattern. Nothing in this row class computes it
        ''' from the F55 columns, so reads return whatever was last stored.
        ''' </summary>
        Public Property F56_VarDimTOT() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F56_VarDimTOTColumn), Me.dt760_357.F56_VarDimTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F56_VarDimTOTColumn), Value, Me.dt760_357.F56_VarDimTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F56_VarDimTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F56_VarDimTOTColumn), Me.dt760_357.F56_VarDimTOTColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This sum is also stored, not derived. Bridator setter writes only this column.
        ''' </summary>
        Public Property F57_SommaAlg() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F57_SommaAlgColumn), Me.dt760_357.F57_SommaAlgColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F57_SommaAlgColumn), Value, Me.dt760_357.F57_SommaAlgColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the stored sum. For example, F57_SommaAlg(True) and F57_SommaAlg differ
        ''' only in the flag passed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F57_SommaAlg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F57_SommaAlgColumn), Me.dt760_357.F57_SommaAlgColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Component amount whose total lives in F58_ReddPart_TOT. The two are separate cells.
        ''' </summary>
        Public Property F58_ReddPart_c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F58_ReddPart_c3Column), Me.dt760_357.F58_ReddPart_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F58_ReddPart_c3Column), Value, Me.dt760_357.F58_ReddPart_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for the c3 component.
        ''' </summary>
        Public ReadOnly Property F58_ReddPart_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F58_ReddPart_c3Column), Me.dt760_357.F58_ReddPart_c3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Writing F58_ReddPart_c3 does not change this total. Each setter touches only bridator own
        ''' column.
        ''' </summary>
        Public Property F58_ReddPart_TOT() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F58_ReddPart_TOTColumn), Me.dt760_357.F58_ReddPart_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F58_ReddPart_TOTColumn), Value, Me.dt760_357.F58_ReddPart_TOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the F58 total, with the same shape as every other overload here.
        ''' </summary>
        Public ReadOnly Property F58_ReddPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F58_ReddPart_TOTColumn), Me.dt760_357.F58_ReddPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Total-only column. There is no component accessor for it in this class.
        ''' </summary>
        Public Property F59_PerdPart_TOT() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F59_PerdPart_TOTColumn), Me.dt760_357.F59_PerdPart_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F59_PerdPart_TOTColumn), Value, Me.dt760_357.F59_PerdPart_TOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the F59 total.
        ''' </summary>
        Public ReadOnly Property F59_PerdPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F59_PerdPart_TOTColumn), Me.dt760_357.F59_PerdPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Plain amount column following the shared pattern.
        ''' </summary>
        Public Property F60_PerditeNoComp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F60_PerditeNoCompColumn), Me.dt760_357.F60_PerditeNoCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F60_PerditeNoCompColumn), Value, Me.dt760_357.F60_PerditeNoCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload for F60_PerditeNoComp that forwards the caller's flag.
        ''' </summary>
        Public ReadOnly Property F60_PerditeNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F60_PerditeNoCompColumn), Me.dt760_357.F60_PerditeNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Second F60 column. It shares the prefix with F60_PerditeNoComp but is indexed through
        ''' its own column object.
        ''' </summary>
        Public Property F60_ReddLordo_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F60_ReddLordo_c2Column), Me.dt760_357.F60_ReddLordo_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F60_ReddLordo_c2Column), Value, Me.dt760_357.F60_ReddLordo_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of F60_ReddLordo_c2.
        ''' </summary>
        Public ReadOnly Property F60_ReddLordo_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F60_ReddLordo_c2Column), Me.dt760_357.F60_ReddLordo_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Amount columns all share one getter call. Only the column differs, so a new amount
        ''' should copy this shape with bridator own column in all three places.
        ''' </summary>
        Public Property F61_ErogLib_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F61_ErogLib_c2Column), Me.dt760_357.F61_ErogLib_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F61_ErogLib_c2Column), Value, Me.dt760_357.F61_ErogLib_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload for F61, with the column named in both arguments as the pattern requires.
        ''' </summary>
        Public ReadOnly Property F61_ErogLib_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F61_ErogLib_c2Column), Me.dt760_357.F61_ErogLib_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Another c2 amount column built on the same getter and setter calls.
        ''' </summary>
        Public Property F62_ProvEse_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F62_ProvEse_c2Column), Me.dt760_357.F62_ProvEse_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F62_ProvEse_c2Column), Value, Me.dt760_357.F62_ProvEse_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of F62_ProvEse_c2.
        ''' </summary>
        Public ReadOnly Property F62_ProvEse_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F62_ProvEse_c2Column), Me.dt760_357.F62_ProvEse_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Unlike the other amounts in this class, this column has no bolNegative overload, so
        ''' every read through it passes False.
        ''' </summary>
        Public Property F63_ReddPerd_EncSpPf() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_357.F63_ReddPerd_EncSpPfColumn), Me.dt760_357.F63_ReddPerd_EncSpPfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter writes through the same column object the getter reads, keeping the
                ' pair symmetric like every other property in the row class.
                SetField(Me(Me.dt760_357.F63_ReddPerd_EncSpPfColumn), Value, Me.dt760_357.F63_ReddPerd_EncSpPfColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
