' Provides typed read and write access to the fields of one row type in a generated dataset, on
' top of the shared row base class. Every accessor looks up its column object on dt760_005,
' indexes the row with that object to get the raw cell, and hands the cell and the column name to
' a base-class helper. Whole-number amounts come in pairs: a read/write property that reads with
' the negative flag set to False, and a read-only overload that passes on the caller's flag. Short
' columns have a single get/set, and only UtPerdite checks the value before storing it. The row
' itself is the only state the accessors share.
Option Strict Off

'------------------------------------------------------------------------------
' Generatore automatico di codice DataDictionary
' reingegnerizzazione per adeguamento alle nuove regole
'Versione 2.7.0.0 del 18/12/2009
'------------------------------------------------------------------------------

Imports System
Imports System.Data


Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_005Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The parameterless getter is fixed to False for the negative flag, so it returns the same
        ''' value as the overload below called with False. Both read through the same column, so a
        ''' change to the column or the getter here needs the same change in the overload.
        ''' </summary>
        Public Overloads Property PerdLimOrd_Prov_IRES() As Long
            Get
                ' Me(column) reads the raw stored cell. The column name is passed alongside it, so
                ' the helper gets both the value and the name. Any conversion to Long happens
                ' inside GetFieldlong, not in this property.
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_Prov_IRESColumn), Me.dt760_005.PerdLimOrd_Prov_IRESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write goes straight to SetField(Of Long) with no range or sign check, so any
                ' Long is accepted here, unlike the allowed-value check in UtPerdite.
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdLimOrd_Prov_IRESColumn), value, Me.dt760_005.PerdLimOrd_Prov_IRESColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloads lets this indexed read-only property share its name with the read/write one,
        ''' and Visual Basic chooses between them by the number of arguments. There is no setter, so
        ''' writes must go through the parameterless form. bolNegative is passed to GetFieldlong
        ''' unchanged, and the only difference from the plain getter is that the caller chooses it.
        ''' </summary>
        Public Overloads ReadOnly Property PerdLimOrd_Prov_IRES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_Prov_IRESColumn), Me.dt760_005.PerdLimOrd_Prov_IRESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PerdLimOrd_Acc_IRES() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_Acc_IRESColumn), Me.dt760_005.PerdLimOrd_Acc_IRESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdLimOrd_Acc_IRESColumn), value, Me.dt760_005.PerdLimOrd_Acc_IRESColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdLimOrd_Acc_IRES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdLimOrd_Acc_IRESColumn), Me.dt760_005.PerdLimOrd_Acc_IRESColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Prov and c3 amounts below follow the same pattern on separate columns. Writing one
        ''' never changes another, so any totals across them have to be kept in step by the caller.
        ''' </summary>
        Public Overloads Property PerdPiena_Prov_IRES() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_Prov_IRESColumn), Me.dt760_005.PerdPiena_Prov_IRESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdPiena_Prov_IRESColumn), value, Me.dt760_005.PerdPiena_Prov_IRESColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdPiena_Prov_IRES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_Prov_IRESColumn), Me.dt760_005.PerdPiena_Prov_IRESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PerdPiena_c3_IRES() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_c3_IRESColumn), Me.dt760_005.PerdPiena_c3_IRESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdPiena_c3_IRESColumn), value, Me.dt760_005.PerdPiena_c3_IRESColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdPiena_c3_IRES(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPiena_c3_IRESColumn), Me.dt760_005.PerdPiena_c3_IRESColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' UtPerdite is a Short with no bolNegative overload. Its getter uses GetFieldShort, which
        ''' takes only the cell and the column name.
        ''' </summary>
        Public Property UtPerdite() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_005.UtPerditeColumn), Me.dt760_005.UtPerditeColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on the text "0|1|2", not a list lookup. Traced
                ' cases: 1 gives "1", which is found, so the value is stored. 12 gives "12", which
                ' is not a substring, so it is rejected. -1 gives "-1", which is not found. 3 is
                ' not found. So only 0, 1 and 2 get past this test.
                If Not ("0|1|2".Contains(value.ToString())) Then
                    ' A rejected value only shows a modal message box through MsgBox. No exception
                    ' is raised and nothing is returned, so the column keeps its previous value
                    ' and the caller cannot tell from the setter that the write was dropped. The
                    ' setter also waits until the dialog is dismissed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtPerdite della tabella 760_005", value.ToString()))
                Else
                    ' This line runs only for 0, 1 or 2. The value is then written the same way as
                    ' the other Short columns.
                    Me.SetField(Of Short)(Me(Me.dt760_005.UtPerditeColumn), value, Me.dt760_005.UtPerditeColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' PerdPrec_01 and PerdPrec_02 follow the same paired read and write pattern as the
        ''' amounts above, each on bridator own column.
        ''' </summary>
        Public Overloads Property PerdPrec_01() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrec_01Column), Me.dt760_005.PerdPrec_01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdPrec_01Column), value, Me.dt760_005.PerdPrec_01Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdPrec_01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrec_01Column), Me.dt760_005.PerdPrec_01Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PerdPrec_02() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrec_02Column), Me.dt760_005.PerdPrec_02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdPrec_02Column), value, Me.dt760_005.PerdPrec_02Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdPrec_02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrec_02Column), Me.dt760_005.PerdPrec_02Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G_1DaRG and G_1DaRG_Ires are separate columns with their own accessors. Setting one
        ''' leaves the other unchanged.
        ''' </summary>
        Public Overloads Property G_1DaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1DaRGColumn), Me.dt760_005.G_1DaRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_005.G_1DaRGColumn), value, Me.dt760_005.G_1DaRGColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property G_1DaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1DaRGColumn), Me.dt760_005.G_1DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property G_1DaRG_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1DaRG_IresColumn), Me.dt760_005.G_1DaRG_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_005.G_1DaRG_IresColumn), value, Me.dt760_005.G_1DaRG_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property G_1DaRG_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1DaRG_IresColumn), Me.dt760_005.G_1DaRG_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H_1DaRHSempl and its _Ires counterpart follow the same rule: two columns, two accessor
        ''' pairs, and no link between them in this class.
        ''' </summary>
        Public Overloads Property H_1DaRHSempl() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1DaRHSemplColumn), Me.dt760_005.H_1DaRHSemplColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_005.H_1DaRHSemplColumn), value, Me.dt760_005.H_1DaRHSemplColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property H_1DaRHSempl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1DaRHSemplColumn), Me.dt760_005.H_1DaRHSemplColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property H_1DaRHSempl_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1DaRHSempl_IresColumn), Me.dt760_005.H_1DaRHSempl_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_005.H_1DaRHSempl_IresColumn), value, Me.dt760_005.H_1DaRHSempl_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property H_1DaRHSempl_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1DaRHSempl_IresColumn), Me.dt760_005.H_1DaRHSempl_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S291c2 uses the same pair of accessors as the other amounts. Its plain getter always
        ''' passes False, and the overload passes the caller's bolNegative.
        ''' </summary>
        Public Overloads Property S291c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S291c2Column), Me.dt760_005.S291c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_005.S291c2Column), value, Me.dt760_005.S291c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S291c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S291c2Column), Me.dt760_005.S291c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The flag columns have no allowed-value check, unlike UtPerdite. Any Short, including
        ''' negative numbers, is written as given.
        ''' </summary>
        Public Property PerdPrec_V58_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_005.PerdPrec_V58_FlagColumn), Me.dt760_005.PerdPrec_V58_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_005.PerdPrec_V58_FlagColumn), value, Me.dt760_005.PerdPrec_V58_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The amount and bridator flag are separate columns, and neither setter touches the other.
        ''' Keeping them consistent is up to the caller.
        ''' </summary>
        Public Overloads Property PerdPrec_V58() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrec_V58Column), Me.dt760_005.PerdPrec_V58Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdPrec_V58Column), value, Me.dt760_005.PerdPrec_V58Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdPrec_V58(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrec_V58Column), Me.dt760_005.PerdPrec_V58Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The V59 flag and amount are separate columns in the same way as V58. Setting
        ''' PerdPrec_V59 does not set PerdPrec_V59_Flag, and setting the flag does not set the
        ''' amount.
        ''' </summary>
        Public Property PerdPrec_V59_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_005.PerdPrec_V59_FlagColumn), Me.dt760_005.PerdPrec_V59_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_005.PerdPrec_V59_FlagColumn), value, Me.dt760_005.PerdPrec_V59_FlagColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property PerdPrec_V59() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrec_V59Column), Me.dt760_005.PerdPrec_V59Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_005.PerdPrec_V59Column), value, Me.dt760_005.PerdPrec_V59Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdPrec_V59(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrec_V59Column), Me.dt760_005.PerdPrec_V59Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This flag is read through GetFieldShort and written through SetField(Of Short) with no
        ''' check. Setting it does not change any amount column in this class.
        ''' </summary>
        Public Property PerdLimitB_Ires_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_005.PerdLimitB_Ires_FlagColumn), Me.dt760_005.PerdLimitB_Ires_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_005.PerdLimitB_Ires_FlagColumn), value, Me.dt760_005.PerdLimitB_Ires_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the flag above, this value is stored exactly as given and is independent of the
        ''' PerdPiena amount columns.
        ''' </summary>
        Public Property PerdPienaB_Ires_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_005.PerdPienaB_Ires_FlagColumn), Me.dt760_005.PerdPienaB_Ires_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_005.PerdPienaB_Ires_FlagColumn), value, Me.dt760_005.PerdPienaB_Ires_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A new amount column would follow this shape: a read/write property whose getter passes
        ''' False, plus a read-only overload that passes bolNegative. The matching column property
        ''' must also exist on dt760_005, because every accessor here reads both the column object
        ''' and its ColumnName from it.
        ''' </summary>
        Public Overloads Property S46MisLim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S46MisLimColumn), Me.dt760_005.S46MisLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_005.S46MisLimColumn), value, Me.dt760_005.S46MisLimColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with every read-only overload here, this overload only reads. Calling it with False
        ''' gives the same result as S46MisLim with no arguments.
        ''' </summary>
        Public Overloads ReadOnly Property S46MisLim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S46MisLimColumn), Me.dt760_005.S46MisLimColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class  '_760_005Row

End Class  'ds760_Obbligatori
