' Adds typed properties to the row class _760_040Row of ds760_040, each one mapping a single
' column of dt760_040 onto a .NET type (Long, Decimal, Short or String). Every getter reads the
' cell through the row's default indexer and passes it, with the column name, to a typed reader
' inherited from DataRowBase. Every setter passes the current cell, the new value and the column
' name to SetField. Most Long columns, and the one Decimal column, also get a ReadOnly overload
' that forwards a bolNegative flag, which the parameterless getter fixes at False. No state is
' kept here beyond the row's own cells, so reads and writes need no particular order.
Partial Public Class ds760_040
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_040Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This is the pattern for the Long columns below: the getter reads with bolNegative fixed
        ''' at False, and the setter stores the Long as given. This class does no range check,
        ''' rounding or conversion.
        ''' </summary>
        Public Property CostiAgev() As Long
            Get
                ' The column object and its ColumnName are looked up from dt760_040 on every call
                ' rather than written as literals. Renaming a column in the table definition
                ' therefore changes the name passed here without editing this accessor.
                Return Me.GetFieldlong(Me(dt760_040.CostiAgevColumn), dt760_040.CostiAgevColumn.ColumnName, False)
            End Get
            Set(ByVal val As Long)
                ' SetField gets the existing cell content first, then the new value, then the
                ' column name. Any null handling or change tracking for the write happens inside
                ' SetField, not in this property.
                Me.SetField(Me(dt760_040.CostiAgevColumn), val, dt760_040.CostiAgevColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB can overload a property on bridator parameter list, so CostiAgev and CostiAgev(flag) exist
        ''' side by side. The parameterless getter makes the same call with the flag fixed at False,
        ''' so CostiAgev and CostiAgev(False) return the same value. This overload is ReadOnly, so
        ''' writes go only through the parameterless property.
        ''' </summary>
        Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is forwarded unchanged. What True does to the returned number
                ' is decided inside GetFieldlong, not here.
                Return Me.GetFieldlong(Me(dt760_040.CostiAgevColumn), dt760_040.CostiAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the only Decimal column of the row, so it is read through GetFieldDec instead of
        ''' GetFieldlong and fractional values keep their scale. The parameterless and flagged
        ''' pairing works as it does for the Long columns.
        ''' </summary>
        Public Property IntAiuto() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_040.IntAiutoColumn), dt760_040.IntAiutoColumn.ColumnName, False)
            End Get
            Set(ByVal val As Decimal)
                Me.SetField(Me(dt760_040.IntAiutoColumn), val, dt760_040.IntAiutoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the flagged read for the Decimal column. Passing False gives the same result as
        ''' IntAiuto without arguments.
        ''' </summary>
        Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_040.IntAiutoColumn), dt760_040.IntAiutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is a Long column following the same pattern. Its setter writes straight to the
        ''' cell, and nothing in this class derives it from other columns.
        ''' </summary>
        Public Property ImpAiutoSpet() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.ImpAiutoSpetColumn), dt760_040.ImpAiutoSpetColumn.ColumnName, False)
            End Get
            Set(ByVal val As Long)
                Me.SetField(Me(dt760_040.ImpAiutoSpetColumn), val, dt760_040.ImpAiutoSpetColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.ImpAiutoSpetColumn), dt760_040.ImpAiutoSpetColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is a stored value, not a computed one. Assigning other columns does not refresh it,
        ''' so a caller that changes its inputs must set it explicitly.
        ''' </summary>
        Public Property TotImpSpetUlt() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.TotImpSpetUltColumn), dt760_040.TotImpSpetUltColumn.ColumnName, False)
            End Get
            Set(ByVal val As Long)
                Me.SetField(Me(dt760_040.TotImpSpetUltColumn), val, dt760_040.TotImpSpetUltColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImpSpetUlt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.TotImpSpetUltColumn), dt760_040.TotImpSpetUltColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String columns use GetFieldString, which takes no bolNegative argument, so they have no
        ''' flagged ReadOnly overload. The same holds for ParIva1 to ParIva6, AliCampione and
        ''' CodAliCampione.
        ''' </summary>
        Public Property AssImpUnica() As String
            Get
                Return Me.GetFieldString(Me(dt760_040.AssImpUnicaColumn), dt760_040.AssImpUnicaColumn.ColumnName)
            End Get
            Set(ByVal val As String)
                Me.SetField(Me(dt760_040.AssImpUnicaColumn), val, dt760_040.AssImpUnicaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ParIva1 to ParIva6 are six independent columns with identical accessors. Nothing here
        ''' links them or fills them in order, so each must be set by its own name.
        ''' </summary>
        Public Property ParIva1() As String
            Get
                Return Me.GetFieldString(Me(dt760_040.ParIva1Column), dt760_040.ParIva1Column.ColumnName)
            End Get
            Set(ByVal val As String)
                Me.SetField(Me(dt760_040.ParIva1Column), val, dt760_040.ParIva1Column.ColumnName)
            End Set
        End Property
        Public Property ParIva2() As String
            Get
                Return Me.GetFieldString(Me(dt760_040.ParIva2Column), dt760_040.ParIva2Column.ColumnName)
            End Get
            Set(ByVal val As String)
                Me.SetField(Me(dt760_040.ParIva2Column), val, dt760_040.ParIva2Column.ColumnName)
            End Set
        End Property
        Public Property ParIva3() As String
            Get
                Return Me.GetFieldString(Me(dt760_040.ParIva3Column), dt760_040.ParIva3Column.ColumnName)
            End Get
            Set(ByVal val As String)
                Me.SetField(Me(dt760_040.ParIva3Column), val, dt760_040.ParIva3Column.ColumnName)
            End Set
        End Property
        Public Property ParIva4() As String
            Get
                Return Me.GetFieldString(Me(dt760_040.ParIva4Column), dt760_040.ParIva4Column.ColumnName)
            End Get
            Set(ByVal val As String)
                Me.SetField(Me(dt760_040.ParIva4Column), val, dt760_040.ParIva4Column.ColumnName)
            End Set
        End Property
        Public Property ParIva5() As String
            Get
                Return Me.GetFieldString(Me(dt760_040.ParIva5Column), dt760_040.ParIva5Column.ColumnName)
            End Get
            Set(ByVal val As String)
                Me.SetField(Me(dt760_040.ParIva5Column), val, dt760_040.ParIva5Column.ColumnName)
            End Set
        End Property
        Public Property ParIva6() As String
            Get
                Return Me.GetFieldString(Me(dt760_040.ParIva6Column), dt760_040.ParIva6Column.ColumnName)
            End Get
            Set(ByVal val As String)
                Me.SetField(Me(dt760_040.ParIva6Column), val, dt760_040.ParIva6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short columns are read through GetFieldShort, which also takes no flag. So NumModIS202,
        ''' NumModIS210 and NumModIS211 each have a single read/write property only.
        ''' </summary>
        Public Property NumModIS202() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_040.NumModIS202Column), dt760_040.NumModIS202Column.ColumnName)
            End Get
            Set(ByVal val As Short)
                Me.SetField(Me(dt760_040.NumModIS202Column), val, dt760_040.NumModIS202Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is a plain string column, read and written as is, with no format check in this
        ''' class.
        ''' </summary>
        Public Property AliCampione() As String
            Get
                Return Me.GetFieldString(Me(dt760_040.AliCampioneColumn), dt760_040.AliCampioneColumn.ColumnName)
            End Get
            Set(ByVal val As String)
                Me.SetField(Me(dt760_040.AliCampioneColumn), val, dt760_040.AliCampioneColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ImpCampione, ImpCampioneUlt and TotImpCampione are separate stored columns. The row does
        ''' not compute the total from the other two, so each must be assigned by the caller.
        ''' </summary>
        Public Property ImpCampione() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.ImpCampioneColumn), dt760_040.ImpCampioneColumn.ColumnName, False)
            End Get
            Set(ByVal val As Long)
                Me.SetField(Me(dt760_040.ImpCampioneColumn), val, dt760_040.ImpCampioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpCampione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.ImpCampioneColumn), dt760_040.ImpCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is a Long column with a flagged overload. Writing it leaves ImpCampione and
        ''' TotImpCampione unchanged.
        ''' </summary>
        Public Property ImpCampioneUlt() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.ImpCampioneUltColumn), dt760_040.ImpCampioneUltColumn.ColumnName, False)
            End Get
            Set(ByVal val As Long)
                Me.SetField(Me(dt760_040.ImpCampioneUltColumn), val, dt760_040.ImpCampioneUltColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpCampioneUlt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.ImpCampioneUltColumn), dt760_040.ImpCampioneUltColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The value returned is whatever was last loaded into or assigned to the cell. No
        ''' calculation happens in this accessor.
        ''' </summary>
        Public Property TotAbbattimento() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.TotAbbattimentoColumn), dt760_040.TotAbbattimentoColumn.ColumnName, False)
            End Get
            Set(ByVal val As Long)
                Me.SetField(Me(dt760_040.TotAbbattimentoColumn), val, dt760_040.TotAbbattimentoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotAbbattimento(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.TotAbbattimentoColumn), dt760_040.TotAbbattimentoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This total is stored like any other Long column. Keeping it consistent with ImpCampione
        ''' and ImpCampioneUlt is up to the code that sets them.
        ''' </summary>
        Public Property TotImpCampione() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.TotImpCampioneColumn), dt760_040.TotImpCampioneColumn.ColumnName, False)
            End Get
            Set(ByVal val As Long)
                Me.SetField(Me(dt760_040.TotImpCampioneColumn), val, dt760_040.TotImpCampioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImpCampione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.TotImpCampioneColumn), dt760_040.TotImpCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is a Short column like NumModIS202, with one read/write property and no flagged
        ''' variant.
        ''' </summary>
        Public Property NumModIS210() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_040.NumModIS210Column), dt760_040.NumModIS210Column.ColumnName)
            End Get
            Set(ByVal val As Short)
                Me.SetField(Me(dt760_040.NumModIS210Column), val, dt760_040.NumModIS210Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Although it is named like the Short counters around it, this column is typed Long. It
        ''' follows the Long pattern, including the flagged ReadOnly overload below.
        ''' </summary>
        Public Property NumRighi1UltIS210() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.NumRighi1UltIS210Column), dt760_040.NumRighi1UltIS210Column.ColumnName, False)
            End Get
            Set(ByVal val As Long)
                Me.SetField(Me(dt760_040.NumRighi1UltIS210Column), val, dt760_040.NumRighi1UltIS210Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumRighi1UltIS210(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.NumRighi1UltIS210Column), dt760_040.NumRighi1UltIS210Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is a Short column with the same single read/write form as NumModIS202 and
        ''' NumModIS210.
        ''' </summary>
        Public Property NumModIS211() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_040.NumModIS211Column), dt760_040.NumModIS211Column.ColumnName)
            End Get
            Set(ByVal val As Short)
                Me.SetField(Me(dt760_040.NumModIS211Column), val, dt760_040.NumModIS211Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is kept apart from AliCampione. Both are plain strings, and setting one does not
        ''' change the other.
        ''' </summary>
        Public Property CodAliCampione() As String
            Get
                Return Me.GetFieldString(Me(dt760_040.CodAliCampioneColumn), dt760_040.CodAliCampioneColumn.ColumnName)
            End Get
            Set(ByVal val As String)
                Me.SetField(Me(dt760_040.CodAliCampioneColumn), val, dt760_040.CodAliCampioneColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ProdEuroCampione and ProdFranchiCampione are stored separately. This class converts
        ''' nothing between them, so setting one leaves the other as it was.
        ''' </summary>
        Public Property ProdEuroCampione() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.ProdEuroCampioneColumn), dt760_040.ProdEuroCampioneColumn.ColumnName, False)
            End Get
            Set(ByVal val As Long)
                Me.SetField(Me(dt760_040.ProdEuroCampioneColumn), val, dt760_040.ProdEuroCampioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ProdEuroCampione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.ProdEuroCampioneColumn), dt760_040.ProdEuroCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is a Long column with the usual flagged overload. Its value is independent of
        ''' ProdEuroCampione above.
        ''' </summary>
        Public Property ProdFranchiCampione() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.ProdFranchiCampioneColumn), dt760_040.ProdFranchiCampioneColumn.ColumnName, False)
            End Get
            Set(ByVal val As Long)
                Me.SetField(Me(dt760_040.ProdFranchiCampioneColumn), val, dt760_040.ProdFranchiCampioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ProdFranchiCampione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_040.ProdFranchiCampioneColumn), dt760_040.ProdFranchiCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the other Long columns, this one has only the parameterless property, so there is
        ''' no overload taking bolNegative. Reads always pass False.
        ''' </summary>
        Public Property ResPrecAllogSoc() As Long
            Get
                ' The flag is fixed at False here, the same as in every other parameterless Long
                ' getter.
                Return Me.GetFieldlong(Me(dt760_040.ResPrecAllogSocColumn), dt760_040.ResPrecAllogSocColumn.ColumnName, False)
            End Get
            Set(ByVal val As Long)
                ' This is the last setter of the row. Like the rest, it only forwards to SetField,
                ' so any validation of the value happens in the base class.
                Me.SetField(Me(dt760_040.ResPrecAllogSocColumn), val, dt760_040.ResPrecAllogSocColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
