' Exposes each column of the dt760_199 table as a typed property on its row class, so callers read
' and write fields by name instead of through an indexer. Each getter reads the row's current cell
' through the default indexer, keyed by the table's column object. It hands that cell and the
' column name to a base-class helper chosen by type: GetFieldlong for Int64, GetFieldString for
' String and GetFieldShort for Int16. Each setter passes the current cell, the new value and the
' column name to SetField. Most Int64 columns also have a read-only overload taking bolNegative,
' and the plain property fixes that flag at False.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' S96 sets the Int64 pattern used below. This parameterless form is the only one that can
        ''' be assigned, because the bolNegative overload of the same name is read-only.
        ''' </summary>
        Public Property S96() As Int64
            Get
                ' The cell is fetched by column object, not by name, and the name travels only as
                ' a separate argument. False is the flag every plain Int64 read passes.
                Return Me.GetFieldlong(Me(Me.dt760_199.S96Column), Me.dt760_199.S96Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Argument order is current cell, new value, column name, so SetField sees the
                ' previous content alongside the replacement. Lowercase value still binds to the
                ' Value parameter because Visual Basic identifiers are case-insensitive.
                Me.SetField(Me(Me.dt760_199.S96Column), value, Me.dt760_199.S96Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloading on the Boolean parameter keeps one property name for both forms. S96(False)
        ''' returns exactly what S96 returns, because both make the identical GetFieldlong call.
        ''' </summary>
        Public ReadOnly Property S96(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is forwarded unchanged, so whatever it alters happens entirely
                ' inside GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_199.S96Column), Me.dt760_199.S96Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns such as this one get no bolNegative overload, since GetFieldString is
        ''' called with only the cell and the column name.
        ''' </summary>
        Public Property S97CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S97CodFisColumn), Me.dt760_199.S97CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The SetField call has the same shape for String, Int64 and Int16 columns. Only
                ' the declared type of Value differs from property to property.
                Me.SetField(Me(Me.dt760_199.S97CodFisColumn), value, Me.dt760_199.S97CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property S97_RH() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S97_RHColumn), Me.dt760_199.S97_RHColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_199.S97_RHColumn), value, Me.dt760_199.S97_RHColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S97_Per1 repeats the S96 pattern: a read-write Int64 property paired with a read-only
        ''' flagged overload over the same column object.
        ''' </summary>
        Public Property S97_Per1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S97_Per1Column), Me.dt760_199.S97_Per1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_199.S97_Per1Column), value, Me.dt760_199.S97_Per1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every flagged overload here, this one has no setter, so writes must go through the
        ''' parameterless S97_Per1.
        ''' </summary>
        Public ReadOnly Property S97_Per1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S97_Per1Column), Me.dt760_199.S97_Per1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S97_PerCorr is bound to its own column object, so writing it leaves S97_Per1 untouched
        ''' even though the names are similar.
        ''' </summary>
        Public Property S97_PerCorr() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S97_PerCorrColumn), Me.dt760_199.S97_PerCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_199.S97_PerCorrColumn), value, Me.dt760_199.S97_PerCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S97_PerCorr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S97_PerCorrColumn), Me.dt760_199.S97_PerCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S98c1 and S98c2 are two separate Int64 columns with identical accessor shapes. Only the
        ''' column object each passes differs.
        ''' </summary>
        Public Property S98c1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S98c1Column), Me.dt760_199.S98c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_199.S98c1Column), value, Me.dt760_199.S98c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S98c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S98c1Column), Me.dt760_199.S98c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S98c2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S98c2Column), Me.dt760_199.S98c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_199.S98c2Column), value, Me.dt760_199.S98c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S98c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S98c2Column), Me.dt760_199.S98c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S99PerdPre and S99 each reference their own column, so a value written through one is
        ''' never visible through the other in this code.
        ''' </summary>
        Public Property S99PerdPre() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S99PerdPreColumn), Me.dt760_199.S99PerdPreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_199.S99PerdPreColumn), value, Me.dt760_199.S99PerdPreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S99PerdPre(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S99PerdPreColumn), Me.dt760_199.S99PerdPreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S99() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S99Column), Me.dt760_199.S99Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_199.S99Column), value, Me.dt760_199.S99Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S99(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S99Column), Me.dt760_199.S99Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S100Dicui and S100 follow the same split. Each getter and setter touches only its own
        ''' column object.
        ''' </summary>
        Public Property S100Dicui() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S100DicuiColumn), Me.dt760_199.S100DicuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_199.S100DicuiColumn), value, Me.dt760_199.S100DicuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S100Dicui(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S100DicuiColumn), Me.dt760_199.S100DicuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S100() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S100Column), Me.dt760_199.S100Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_199.S100Column), value, Me.dt760_199.S100Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S100(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S100Column), Me.dt760_199.S100Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S101 is the last Int64 column before the S102 group and keeps the read-write plus
        ''' flagged read-only pairing.
        ''' </summary>
        Public Property S101() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S101Column), Me.dt760_199.S101Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_199.S101Column), value, Me.dt760_199.S101Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S101(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S101Column), Me.dt760_199.S101Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S102_Imp is declared String, unlike the numeric S102_Cre and S102_Quota. It therefore
        ''' reads through GetFieldString and has no flagged overload.
        ''' </summary>
        Public Property S102_Imp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S102_ImpColumn), Me.dt760_199.S102_ImpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_199.S102_ImpColumn), value, Me.dt760_199.S102_ImpColumn.ColumnName)
            End Set
        End Property

        Public Property S102_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S102_CodFisColumn), Me.dt760_199.S102_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_199.S102_CodFisColumn), value, Me.dt760_199.S102_CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 columns read through GetFieldShort, which takes no flag, so S102_NumRata,
        ''' S102_Rata and S104Conserv have no bolNegative overloads.
        ''' </summary>
        Public Property S102_NumRata() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_199.S102_NumRataColumn), Me.dt760_199.S102_NumRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Value is Int16. With Option Strict Off, assigning an Integer variable here
                ' converts at run time, and a value outside -32768 to 32767, such as 40000, raises
                ' OverflowException before SetField is reached.
                Me.SetField(Me(Me.dt760_199.S102_NumRataColumn), value, Me.dt760_199.S102_NumRataColumn.ColumnName)
            End Set
        End Property

        Public Property S102_Rata() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_199.S102_RataColumn), Me.dt760_199.S102_RataColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_199.S102_RataColumn), value, Me.dt760_199.S102_RataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S102_Cre and S102_Quota return to the Int64 pattern, each with a read-only overload that
        ''' forwards the caller's bolNegative.
        ''' </summary>
        Public Property S102_Cre() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S102_CreColumn), Me.dt760_199.S102_CreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_199.S102_CreColumn), value, Me.dt760_199.S102_CreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S102_Cre(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S102_CreColumn), Me.dt760_199.S102_CreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S102_Quota() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S102_QuotaColumn), Me.dt760_199.S102_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_199.S102_QuotaColumn), value, Me.dt760_199.S102_QuotaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S102_Quota(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S102_QuotaColumn), Me.dt760_199.S102_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S104Conserv is an Int16 column like S102_NumRata and S102_Rata, so the same run-time
        ''' narrowing rule applies when it is assigned.
        ''' </summary>
        Public Property S104Conserv() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_199.S104ConservColumn), Me.dt760_199.S104ConservColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_199.S104ConservColumn), value, Me.dt760_199.S104ConservColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S106BarA, S106BarB and S106BarC are three independent String columns. Each reads through
        ''' GetFieldString and writes through SetField with its own column object.
        ''' </summary>
        Public Property S106BarA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S106BarAColumn), Me.dt760_199.S106BarAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_199.S106BarAColumn), value, Me.dt760_199.S106BarAColumn.ColumnName)
            End Set
        End Property

        Public Property S106BarB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S106BarBColumn), Me.dt760_199.S106BarBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_199.S106BarBColumn), value, Me.dt760_199.S106BarBColumn.ColumnName)
            End Set
        End Property

        Public Property S106BarC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S106BarCColumn), Me.dt760_199.S106BarCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_199.S106BarCColumn), value, Me.dt760_199.S106BarCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S106c2 is a String column, while its neighbour S106c3 is Int64. Each therefore goes
        ''' through a different getter helper.
        ''' </summary>
        Public Property S106c2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S106c2Column), Me.dt760_199.S106c2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_199.S106c2Column), value, Me.dt760_199.S106c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S106c3 is the only Int64 property with no read-only bolNegative overload. Every read of
        ''' it passes False to GetFieldlong, and no caller can choose the flag.
        ''' </summary>
        Public Property S106c3() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S106c3Column), Me.dt760_199.S106c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_199.S106c3Column), value, Me.dt760_199.S106c3Column.ColumnName)
            End Set
        End Property
    End Class

End Class
