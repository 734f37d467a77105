' Holds typed accessors for the fields of one row of the 760_357 table, as members of the row
' class nested in the ds760_357 dataset. Each amount field has a read/write Long property and a
' read-only overload that takes a Boolean. Both getters send the row's stored value and the
' column's name to the inherited GetFieldlong, and setters send the same pair to SetField. The F55
' fields come in code/amount pairs, with the code read through GetFieldString. The class keeps no
' state of its own and looks up each column object through dt760_357 on every call.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_357
    Inherits DataSetBase

    Partial Public Class _760_357Row
        Inherits DataRowBase


        ''' <summary>
        ''' The read/write form passes a fixed False as the third GetFieldlong argument, so reading
        ''' it gives the same result as F45_DiffCambiDim(False). Under Option Strict Off a Double
        ''' assigned here is narrowed to Long on the way in, rounding half to even: 12.7 becomes 13
        ''' and 12.5 becomes 12, before SetField is called.
        ''' </summary>
        Public Property F45_DiffCambiDim() As Long

            Get

                ' GetFieldlong gets the stored value as the indexer returns it, not as a Long. Any
                ' conversion of a database null or another stored type is therefore left to
                ' GetFieldlong, and this getter adds no handling of its own.
                Return Me.GetFieldlong(Me(Me.dt760_357.F45_DiffCambiDimColumn), Me.dt760_357.F45_DiffCambiDimColumn.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                ' The column object and bridator ColumnName come from the same table column, so the
                ' indexer and the name argument cannot refer to different fields. A rename in the
                ' table definition carries through here unchanged.
                Me.SetField(Me(Me.dt760_357.F45_DiffCambiDimColumn), value, Me.dt760_357.F45_DiffCambiDimColumn.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' This overload is chosen by supplying the argument, as in row.F45_DiffCambiDim(True). It
        ''' differs from the plain getter only in forwarding the caller's flag to GetFieldlong in
        ''' place of False. It is read-only, so writes go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property F45_DiffCambiDim(ByVal bolNegative As Boolean) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F45_DiffCambiDimColumn), Me.dt760_357.F45_DiffCambiDimColumn.ColumnName, bolNegative)

            End Get

        End Property

        ''' <summary>
        ''' The Blac and Unic variants of F46 live in two separate columns. Reading or writing one
        ''' never touches the other, and no member here combines them.
        ''' </summary>
        Public Property F46_PlusvPartEs_Blac() As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F46_PlusvPartEs_BlacColumn), Me.dt760_357.F46_PlusvPartEs_BlacColumn.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                ' SetField receives the value as given, whatever its sign. The Boolean flag exists
                ' only on the read side, so no setter takes it.
                Me.SetField(Me(Me.dt760_357.F46_PlusvPartEs_BlacColumn), value, Me.dt760_357.F46_PlusvPartEs_BlacColumn.ColumnName)

            End Set

        End Property

        Public ReadOnly Property F46_PlusvPartEs_Blac(ByVal bolNegative As Boolean) As Long

            Get

                ' The caller's flag goes straight through to GetFieldlong. Its effect on the
                ' result is decided there, not in this property.
                Return Me.GetFieldlong(Me(Me.dt760_357.F46_PlusvPartEs_BlacColumn), Me.dt760_357.F46_PlusvPartEs_BlacColumn.ColumnName, bolNegative)

            End Get

        End Property

        Public Property F46_PlusvPartEs_Unic() As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F46_PlusvPartEs_UnicColumn), Me.dt760_357.F46_PlusvPartEs_UnicColumn.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                Me.SetField(Me(Me.dt760_357.F46_PlusvPartEs_UnicColumn), value, Me.dt760_357.F46_PlusvPartEs_UnicColumn.ColumnName)

            End Set

        End Property

        Public ReadOnly Property F46_PlusvPartEs_Unic(ByVal bolNegative As Boolean) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F46_PlusvPartEs_UnicColumn), Me.dt760_357.F46_PlusvPartEs_UnicColumn.ColumnName, bolNegative)

            End Get

        End Property

        ''' <summary>
        ''' F47 follows the same split as F46, but the suffixes are spelled differently (Blac
        ''' against Black, Unic against Unico). Names must be copied exactly when writing code that
        ''' refers to these columns.
        ''' </summary>
        Public Property F47_DivEsclusi_Black() As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F47_DivEsclusi_BlackColumn), Me.dt760_357.F47_DivEsclusi_BlackColumn.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                Me.SetField(Me(Me.dt760_357.F47_DivEsclusi_BlackColumn), value, Me.dt760_357.F47_DivEsclusi_BlackColumn.ColumnName)

            End Set

        End Property

        Public ReadOnly Property F47_DivEsclusi_Black(ByVal bolNegative As Boolean) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F47_DivEsclusi_BlackColumn), Me.dt760_357.F47_DivEsclusi_BlackColumn.ColumnName, bolNegative)

            End Get

        End Property

        Public Property F47_DivEsclusi_Unico() As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F47_DivEsclusi_UnicoColumn), Me.dt760_357.F47_DivEsclusi_UnicoColumn.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                ' The Unico column of F47 is written on its own. Setting it leaves
                ' F47_DivEsclusi_Black as it was.
                Me.SetField(Me(Me.dt760_357.F47_DivEsclusi_UnicoColumn), value, Me.dt760_357.F47_DivEsclusi_UnicoColumn.ColumnName)

            End Set

        End Property

        Public ReadOnly Property F47_DivEsclusi_Unico(ByVal bolNegative As Boolean) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F47_DivEsclusi_UnicoColumn), Me.dt760_357.F47_DivEsclusi_UnicoColumn.ColumnName, bolNegative)

            End Get

        End Property

        Public Property F48_UtiPrivUnico() As Long

            Get

                ' The getter pattern repeats for F48. Only the column object changes, and it
                ' supplies both the indexer key and the name.
                Return Me.GetFieldlong(Me(Me.dt760_357.F48_UtiPrivUnicoColumn), Me.dt760_357.F48_UtiPrivUnicoColumn.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                Me.SetField(Me(Me.dt760_357.F48_UtiPrivUnicoColumn), value, Me.dt760_357.F48_UtiPrivUnicoColumn.ColumnName)

            End Set

        End Property

        Public ReadOnly Property F48_UtiPrivUnico(ByVal bolNegative As Boolean) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F48_UtiPrivUnicoColumn), Me.dt760_357.F48_UtiPrivUnicoColumn.ColumnName, bolNegative)

            End Get

        End Property

        ''' <summary>
        ''' The F50 group has several separate amount columns next to F50_ReddEsenteTOT. Nothing in
        ''' these accessors recomputes the total from the parts, so changing a part leaves the
        ''' stored total untouched.
        ''' </summary>
        Public Property F50_BonusCapEsente() As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F50_BonusCapEsenteColumn), Me.dt760_357.F50_BonusCapEsenteColumn.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                Me.SetField(Me(Me.dt760_357.F50_BonusCapEsenteColumn), value, Me.dt760_357.F50_BonusCapEsenteColumn.ColumnName)

            End Set

        End Property

        Public ReadOnly Property F50_BonusCapEsente(ByVal bolNegative As Boolean) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F50_BonusCapEsenteColumn), Me.dt760_357.F50_BonusCapEsenteColumn.ColumnName, bolNegative)

            End Get

        End Property

        Public Property F50_PatentBox_c2() As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F50_PatentBox_c2Column), Me.dt760_357.F50_PatentBox_c2Column.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                ' The c2 suffix here is lower case while C3, C4 and C5 below are upper case. VB
                ' member names are case-insensitive, but the column names passed to SetField keep
                ' whatever case the table gives them.
                Me.SetField(Me(Me.dt760_357.F50_PatentBox_c2Column), value, Me.dt760_357.F50_PatentBox_c2Column.ColumnName)

            End Set

        End Property

        Public ReadOnly Property F50_PatentBox_c2(ByVal bolNegative As Boolean) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F50_PatentBox_c2Column), Me.dt760_357.F50_PatentBox_c2Column.ColumnName, bolNegative)

            End Get

        End Property

        Public Property F50_EsenteDoc() As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F50_EsenteDocColumn), Me.dt760_357.F50_EsenteDocColumn.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                Me.SetField(Me(Me.dt760_357.F50_EsenteDocColumn), value, Me.dt760_357.F50_EsenteDocColumn.ColumnName)

            End Set

        End Property

        Public ReadOnly Property F50_EsenteDoc(ByVal bolNegative As Boolean) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F50_EsenteDocColumn), Me.dt760_357.F50_EsenteDocColumn.ColumnName, bolNegative)

            End Get

        End Property

        ''' <summary>
        ''' C3 and C4 are distinct Long columns with the same type. Mixing up the suffix reads or
        ''' writes the other field without any error.
        ''' </summary>
        Public Property F50_EsenteImpSocC3() As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F50_EsenteImpSocC3Column), Me.dt760_357.F50_EsenteImpSocC3Column.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                Me.SetField(Me(Me.dt760_357.F50_EsenteImpSocC3Column), value, Me.dt760_357.F50_EsenteImpSocC3Column.ColumnName)

            End Set

        End Property

        Public ReadOnly Property F50_EsenteImpSocC3(ByVal bolNegative As Boolean) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F50_EsenteImpSocC3Column), Me.dt760_357.F50_EsenteImpSocC3Column.ColumnName, bolNegative)

            End Get

        End Property

        Public Property F50_EsenteImpSocC4() As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F50_EsenteImpSocC4Column), Me.dt760_357.F50_EsenteImpSocC4Column.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                Me.SetField(Me(Me.dt760_357.F50_EsenteImpSocC4Column), value, Me.dt760_357.F50_EsenteImpSocC4Column.ColumnName)

            End Set

        End Property

        Public ReadOnly Property F50_EsenteImpSocC4(ByVal bolNegative As Boolean) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F50_EsenteImpSocC4Column), Me.dt760_357.F50_EsenteImpSocC4Column.ColumnName, bolNegative)

            End Get

        End Property

        ''' <summary>
        ''' F50_AltroEsenteC5 uses the same getter and setter shape as the other F50 parts. It is
        ''' stored independently of the total like the rest.
        ''' </summary>
        Public Property F50_AltroEsenteC5() As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F50_AltroEsenteC5Column), Me.dt760_357.F50_AltroEsenteC5Column.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                Me.SetField(Me(Me.dt760_357.F50_AltroEsenteC5Column), value, Me.dt760_357.F50_AltroEsenteC5Column.ColumnName)

            End Set

        End Property

        Public ReadOnly Property F50_AltroEsenteC5(ByVal bolNegative As Boolean) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F50_AltroEsenteC5Column), Me.dt760_357.F50_AltroEsenteC5Column.ColumnName, bolNegative)

            End Get

        End Property

        Public Property F50_ReddEsenteTOT() As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F50_ReddEsenteTOTColumn), Me.dt760_357.F50_ReddEsenteTOTColumn.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                ' The total stores exactly the value given. For example, with parts of 100 and
                ' 250, setting the total to 300 keeps 300, because this setter passes only its own
                ' column to SetField.
                Me.SetField(Me(Me.dt760_357.F50_ReddEsenteTOTColumn), value, Me.dt760_357.F50_ReddEsenteTOTColumn.ColumnName)

            End Set

        End Property

        Public ReadOnly Property F50_ReddEsenteTOT(ByVal bolNegative As Boolean) As Long

            Get

                ' This read overload of the total forwards the caller's flag like every other
                ' Boolean overload. It has no extra logic for the total.
                Return Me.GetFieldlong(Me(Me.dt760_357.F50_ReddEsenteTOTColumn), Me.dt760_357.F50_ReddEsenteTOTColumn.ColumnName, bolNegative)

            End Get

        End Property

        ''' <summary>
        ''' Each coded adjustment is a pair of a String code and a Long amount. The code is read
        ''' through GetFieldString, which takes no sign flag, and the amount has the usual two
        ''' getters. The pairs are numbered 01, 03 and 04, so keep the suffixes matched when reading
        ''' or writing a code and bridator amount.
        ''' </summary>
        Public Property F55_VarDimCod01() As String

            Get

                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod01Column), Me.dt760_357.F55_VarDimCod01Column.ColumnName)

            End Get

            Set(ByVal value As String)

                ' The code is stored as given. Nothing here requires it to be set together with
                ' its amount, so a row can hold an amount whose code was never written.
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod01Column), value, Me.dt760_357.F55_VarDimCod01Column.ColumnName)

            End Set

        End Property

        Public Property F55_VarDimVal01() As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal01Column), Me.dt760_357.F55_VarDimVal01Column.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                ' The amount of pair 01 is written without reference to F55_VarDimCod01. Keeping
                ' the two consistent is up to the caller.
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal01Column), value, Me.dt760_357.F55_VarDimVal01Column.ColumnName)

            End Set

        End Property

        Public ReadOnly Property F55_VarDimVal01(ByVal bolNegative As Boolean) As Long

            Get

                ' Only this overload lets the caller choose the third GetFieldlong argument for
                ' pair 01. The plain getter above always sends False.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal01Column), Me.dt760_357.F55_VarDimVal01Column.ColumnName, bolNegative)

            End Get

        End Property

        ''' <summary>
        ''' Pair 03 mirrors pair 01 column for column. Adding a further pair means three members: a
        ''' String code property, a Long amount property and its Boolean read overload, each naming
        ''' its own column.
        ''' </summary>
        Public Property F55_VarDimCod03() As String

            Get

                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod03Column), Me.dt760_357.F55_VarDimCod03Column.ColumnName)

            End Get

            Set(ByVal value As String)

                Me.SetField(Me(Me.dt760_357.F55_VarDimCod03Column), value, Me.dt760_357.F55_VarDimCod03Column.ColumnName)

            End Set

        End Property

        Public Property F55_VarDimVal03() As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal03Column), Me.dt760_357.F55_VarDimVal03Column.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                ' Writing the amount for pair 03 touches only F55_VarDimVal03Column. The code in
                ' F55_VarDimCod03 stays as it was.
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal03Column), value, Me.dt760_357.F55_VarDimVal03Column.ColumnName)

            End Set

        End Property

        Public ReadOnly Property F55_VarDimVal03(ByVal bolNegative As Boolean) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal03Column), Me.dt760_357.F55_VarDimVal03Column.ColumnName, bolNegative)

            End Get

        End Property

        ''' <summary>
        ''' Pair 04 repeats the same three-member shape as pairs 01 and 03, each with its own
        ''' columns.
        ''' </summary>
        Public Property F55_VarDimCod04() As String

            Get

                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod04Column), Me.dt760_357.F55_VarDimCod04Column.ColumnName)

            End Get

            Set(ByVal value As String)

                Me.SetField(Me(Me.dt760_357.F55_VarDimCod04Column), value, Me.dt760_357.F55_VarDimCod04Column.ColumnName)

            End Set

        End Property

        Public Property F55_VarDimVal04() As Long

            Get

                ' Like the other plain amount getters, this one fixes the flag at False.
                ' row.F55_VarDimVal04 and row.F55_VarDimVal04(False) return the same value.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal04Column), Me.dt760_357.F55_VarDimVal04Column.ColumnName, False)

            End Get

            Set(ByVal value As Long)

                Me.SetField(Me(Me.dt760_357.F55_VarDimVal04Column), value, Me.dt760_357.F55_VarDimVal04Column.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' This is the last of the Boolean overloads and, like the others, is picked by argument
        ''' count. Writing row.F55_VarDimVal04 with no argument reaches the read/write form instead.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal04(ByVal bolNegative As Boolean) As Long

            Get

                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal04Column), Me.dt760_357.F55_VarDimVal04Column.ColumnName, bolNegative)

            End Get

        End Property

    End Class

End Class
