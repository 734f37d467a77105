Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase



Partial Public Class ds760_072
    Inherits DataSetBase

    Partial Public Class _760_072Row
        Inherits DataRowBase

#Region "UserCode"
#End Region
        ''' <summary>
        ''' DedCarb maps one Int64 column of the row. The getter and the setter find the cell
        ''' through the same column object, so a value written here is the value the next read of
        ''' this property starts from.
        ''' </summary>
        Public Property DedCarb() As Int64
            Get
                ' The cell is located by the column object, not by its name string. The name is
                ' still passed on separately, so GetFieldlong receives both the raw cell and the
                ' column's name.
                Return GetFieldlong(Me(dt760_072.DedCarbColumn), dt760_072.DedCarbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' SetField receives the current cell, the new value and the column name. The value
                ' is stored as given, whatever sign flag a later reader passes.
                SetField(Me(dt760_072.DedCarbColumn), Value, dt760_072.DedCarbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload passes bolNegative unchanged to GetFieldlong. The parameterless
        ''' getter makes the same call with the flag fixed to False, so DedCarb and DedCarb(False)
        ''' return the same value. Writes have no flag and always go through the parameterless
        ''' setter.
        ''' </summary>
        Public ReadOnly Property DedCarb(ByVal bolNegative As Boolean) As Int64
            Get
                ' VB accepts two DedCarb properties side by side because they differ in
                ' parameters. A call with an argument binds here, and one without binds to the
                ' read/write property above.
                Return GetFieldlong(Me(dt760_072.DedCarbColumn), dt760_072.DedCarbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount repeats the DedCarb pattern: a read/write Int64 property plus a read-only
        ''' overload taking bolNegative. The getter, setter and overload must all name the same
        ''' column. Otherwise the overload would read a different field than the property writes.
        ''' </summary>
        Public Property ImuVersata() As Int64
            Get
                ' Each accessor names its column twice: once to fetch the cell and once for
                ' ColumnName. Both must be ImuVersataColumn, or the value and the name handed to
                ' GetFieldlong would disagree.
                Return GetFieldlong(Me(dt760_072.ImuVersataColumn), dt760_072.ImuVersataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writing ImuVersata changes only its own cell. Nothing in this row recomputes a
                ' total or touches another column in response.
                SetField(Me(dt760_072.ImuVersataColumn), Value, dt760_072.ImuVersataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImuVersata(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.ImuVersataColumn), dt760_072.ImuVersataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarDivSucc99 keeps the same getter, setter and flag-overload shape. VarDivSucc99Column
        ''' appears in all six column references across those three accessors, and a copy-paste slip
        ''' in any one of them would split reads from writes.
        ''' </summary>
        Public Property VarDivSucc99() As Int64
            Get
                Return GetFieldlong(Me(dt760_072.VarDivSucc99Column), dt760_072.VarDivSucc99Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' A caller whose own file runs under Option Strict Off can assign a Decimal such
                ' as 12.5 here. It is rounded to 12 by banker's rounding before this setter runs,
                ' so the setter only ever receives whole Int64 values.
                SetField(Me(dt760_072.VarDivSucc99Column), Value, dt760_072.VarDivSucc99Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDivSucc99(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.VarDivSucc99Column), dt760_072.VarDivSucc99Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NoROLFiscDim() As Int64
            Get
                ' This getter returns whatever GetFieldlong yields for the cell. How an empty or
                ' missing value comes back is decided there, not in this property.
                Return GetFieldlong(Me(dt760_072.NoROLFiscDimColumn), dt760_072.NoROLFiscDimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_072.NoROLFiscDimColumn), Value, dt760_072.NoROLFiscDimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NoROLFiscDim(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.NoROLFiscDimColumn), dt760_072.NoROLFiscDimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SterilCoopDim() As Int64
            Get
                ' The property adds no range check of its own. Any value from Int64.MinValue to
                ' Int64.MaxValue is passed to SetField unchanged, and negative amounts are
                ' accepted just like positive ones.
                Return GetFieldlong(Me(dt760_072.SterilCoopDimColumn), dt760_072.SterilCoopDimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_072.SterilCoopDimColumn), Value, dt760_072.SterilCoopDimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SterilCoopDim(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.SterilCoopDimColumn), dt760_072.SterilCoopDimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpIndirEsPrec() As Int64
            Get
                ' With the flag fixed at False, the property itself gives no way to request the
                ' flagged read. Callers who need it must use the ImpIndirEsPrec(bolNegative)
                ' overload below.
                Return GetFieldlong(Me(dt760_072.ImpIndirEsPrecColumn), dt760_072.ImpIndirEsPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_072.ImpIndirEsPrecColumn), Value, dt760_072.ImpIndirEsPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpIndirEsPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.ImpIndirEsPrecColumn), dt760_072.ImpIndirEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CostiEsPrec() As Int64
            Get
                Return GetFieldlong(Me(dt760_072.CostiEsPrecColumn), dt760_072.CostiEsPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' As with the other amounts, the setter writes this one cell and returns. It does
                ' no comparison with the previous value and raises nothing of its own.
                SetField(Me(dt760_072.CostiEsPrecColumn), Value, dt760_072.CostiEsPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiEsPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.CostiEsPrecColumn), dt760_072.CostiEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoLeaseBk_04() As Int64
            Get
                ' The _04 suffix is part of the identifier. The property, the column member and
                ' the overload all carry it identically, and that is how the three stay tied to
                ' one column.
                Return GetFieldlong(Me(dt760_072.QuoLeaseBk_04Column), dt760_072.QuoLeaseBk_04Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_072.QuoLeaseBk_04Column), Value, dt760_072.QuoLeaseBk_04Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoLeaseBk_04(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.QuoLeaseBk_04Column), dt760_072.QuoLeaseBk_04Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EntiFin99() As Int64
            Get
                ' EntiFin99 follows the identical read path: row indexer by column object, then
                ' GetFieldlong with the flag False.
                Return GetFieldlong(Me(dt760_072.EntiFin99Column), dt760_072.EntiFin99Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_072.EntiFin99Column), Value, dt760_072.EntiFin99Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EntiFin99(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.EntiFin99Column), dt760_072.EntiFin99Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddEsenteCoop() As Int64
            Get
                ' This is the last standalone amount. The properties that follow come in numbered
                ' code/value slots instead.
                Return GetFieldlong(Me(dt760_072.ReddEsenteCoopColumn), dt760_072.ReddEsenteCoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_072.ReddEsenteCoopColumn), Value, dt760_072.ReddEsenteCoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddEsenteCoop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.ReddEsenteCoopColumn), dt760_072.ReddEsenteCoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code slots hold text and have no bolNegative overload. Only the VarDimValNN amount with
        ''' the same number can be read with the sign flag.
        ''' </summary>
        Public Property VarDimCod01() As String
            Get
                ' Codes go through GetFieldString, which takes only the cell and the column name
                ' and no flag, so every read of a code follows one path.
                Return GetFieldString(Me(dt760_072.VarDimCod01Column), dt760_072.VarDimCod01Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The code is passed to SetField as given. Nothing here trims it, checks its
                ' length or requires VarDimVal01 to be filled.
                SetField(Me(dt760_072.VarDimCod01Column), Value, dt760_072.VarDimCod01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each VarDimValNN pairs with the VarDimCodNN of the same number, but they are separate
        ''' columns. Nothing in this row sets a code and bridator value together, or clears one when the
        ''' other is emptied.
        ''' </summary>
        Public Property VarDimVal01() As Int64
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal01Column), dt760_072.VarDimVal01Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_072.VarDimVal01Column), Value, dt760_072.VarDimVal01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the signed read for slot 01. Callers that filter slots by code must read
        ''' VarDimCod01 separately, because this overload returns only the amount.
        ''' </summary>
        Public ReadOnly Property VarDimVal01(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal01Column), dt760_072.VarDimVal01Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod02() As String
            Get
                ' Slot 02 code read, with the same shape as slot 01. The code and amount of a slot
                ' are fetched independently, so a caller may find one set and the other empty.
                Return GetFieldString(Me(dt760_072.VarDimCod02Column), dt760_072.VarDimCod02Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarDimCod02Column), Value, dt760_072.VarDimCod02Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal02() As Int64
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal02Column), dt760_072.VarDimVal02Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The setter writes only the slot 02 amount column and leaves VarDimCod02 as it
                ' was.
                SetField(Me(dt760_072.VarDimVal02Column), Value, dt760_072.VarDimVal02Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal02(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal02Column), dt760_072.VarDimVal02Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod03() As String
            Get
                Return GetFieldString(Me(dt760_072.VarDimCod03Column), dt760_072.VarDimCod03Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The slot 03 code is written independently of FlagCod03 and VarDimVal03. Updating
                ' a full slot 03 entry takes three separate property assignments.
                SetField(Me(dt760_072.VarDimCod03Column), Value, dt760_072.VarDimCod03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Slot 3 is the only one of the five with a flag column. It is read as Int16 through
        ''' GetFieldShort rather than GetFieldlong, so it has no sign-flag overload either.
        ''' </summary>
        Public Property FlagCod03() As Int16
            Get
                ' GetFieldShort takes no flag argument, so this value is read the same way on
                ' every call.
                Return GetFieldShort(Me(dt760_072.FlagCod03Column), dt760_072.FlagCod03Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Value is already an Int16 here, limited to -32768 to 32767. A caller holding an
                ' Int32 such as 40000 must narrow it first, and that conversion overflows before
                ' SetField is ever reached.
                SetField(Me(dt760_072.FlagCod03Column), Value, dt760_072.FlagCod03Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal03() As Int64
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal03Column), dt760_072.VarDimVal03Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Slot 03 amount write. It is the same SetField call as the other slots and does
                ' not look at FlagCod03.
                SetField(Me(dt760_072.VarDimVal03Column), Value, dt760_072.VarDimVal03Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal03(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal03Column), dt760_072.VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod04() As String
            Get
                Return GetFieldString(Me(dt760_072.VarDimCod04Column), dt760_072.VarDimCod04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The slot 04 code is stored as given. Duplicate codes across slots 01 to 05 are
                ' not detected by this row.
                SetField(Me(dt760_072.VarDimCod04Column), Value, dt760_072.VarDimCod04Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal04() As Int64
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal04Column), dt760_072.VarDimVal04Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_072.VarDimVal04Column), Value, dt760_072.VarDimVal04Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal04(ByVal bolNegative As Boolean) As Int64
            Get
                ' Signed read for slot 04, which passes bolNegative straight through to
                ' GetFieldlong like every other amount overload.
                Return GetFieldlong(Me(dt760_072.VarDimVal04Column), dt760_072.VarDimVal04Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod05() As String
            Get
                Return GetFieldString(Me(dt760_072.VarDimCod05Column), dt760_072.VarDimCod05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The slot 05 code is written independently of VarDimVal05, in the same way as the
                ' earlier slots.
                SetField(Me(dt760_072.VarDimCod05Column), Value, dt760_072.VarDimCod05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The row exposes exactly five code/value slots, numbered 01 to 05. A sixth would need bridator
        ''' own columns in the table and bridator own properties here.
        ''' </summary>
        Public Property VarDimVal05() As Int64
            Get
                ' VarDimVal05 reads with the flag False, matching VarDimVal01 to VarDimVal04.
                Return GetFieldlong(Me(dt760_072.VarDimVal05Column), dt760_072.VarDimVal05Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_072.VarDimVal05Column), Value, dt760_072.VarDimVal05Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal05(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the signed read for the last slot. After it the row class ends, and
                ' apart from the empty UserCode region it declares nothing besides these column
                ' properties.
                Return GetFieldlong(Me(dt760_072.VarDimVal05Column), dt760_072.VarDimVal05Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
