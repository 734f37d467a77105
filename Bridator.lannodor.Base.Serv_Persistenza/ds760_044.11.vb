Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_044
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_044Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Class Field Definitions"
        ''' <summary>
        ''' The plain read always passes False as the sign option, so it returns the same as
        ''' VarDimVal47(False). The same holds for every parameterless amount property in this row.
        ''' </summary>
        Public Overloads Property VarDimVal47() As Long
            Get
                ' The cell is read through the row's indexer with the typed column object. That
                ' throws an ArgumentException if the column belongs to another table, and a
                ' DeletedRowInaccessibleException once the row is deleted. Only then does
                ' GetFieldlong get the raw object, the column name and the fixed False.
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal47Column), Me.dt760_044.VarDimVal47Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Setters take no sign option. This class passes the value to SetField without
                ' changing bridator sign, so a caller that wants it stored with the other sign must
                ' flip it before assigning.
                Me.SetField(Me(Me.dt760_044.VarDimVal47Column), value, Me.dt760_044.VarDimVal47Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only companion forwards the caller's sign option unchanged. It has no setter,
        ''' so writes go through the parameterless property. Both share one name, and VB picks this
        ''' one only when an argument is given, e.g. VarDimVal47(True).
        ''' </summary>
        Public Overloads ReadOnly Property VarDimVal47(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing bolNegative straight through means VarDimVal47(False) and the plain read
                ' make identical GetFieldlong calls. Any difference between True and False is
                ' decided inside GetFieldlong, not in this row class.
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal47Column), Me.dt760_044.VarDimVal47Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Codes are read through GetFieldString and take no sign option, so each code has only
        ''' this one read/write property. The value with the same number follows it as bridator own pair
        ''' of overloads.
        ''' </summary>
        Public Property VarDimCod48() As String
            Get
                ' The raw cell object goes to GetFieldString together with the column name.
                ' Nothing is converted or trimmed in this class, so how an empty or DBNull cell
                ' comes back is decided by GetFieldString alone.
                Return GetFieldString(Me(Me.dt760_044.VarDimCod48Column), Me.dt760_044.VarDimCod48Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell value is read before SetField is called, so on a deleted row
                ' the indexer throws before any write is attempted. A Nothing value is handed on
                ' unchanged.
                Me.SetField(Me(Me.dt760_044.VarDimCod48Column), value, Me.dt760_044.VarDimCod48Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' An assignment such as row.VarDimVal48 = 5 binds to this declaration. The overload that
        ''' takes an argument is ReadOnly, so row.VarDimVal48(True) = 5 does not compile.
        ''' </summary>
        Public Overloads Property VarDimVal48() As Long
            Get
                ' The sign option is fixed at False here. A caller that needs the other reading
                ' must call VarDimVal48(True) explicitly, because this property gives no way to
                ' choose.
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal48Column), Me.dt760_044.VarDimVal48Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' A caller compiled with Option Strict Off may assign a Decimal or Double here. VB
                ' then narrows it to Long with banker's rounding, so 2.5 becomes 2 and 3.5 becomes
                ' 4. A value outside the Long range throws an OverflowException before SetField
                ' runs.
                Me.SetField(Me(Me.dt760_044.VarDimVal48Column), value, Me.dt760_044.VarDimVal48Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Both VarDimVal48 declarations read the same column. The pair is one stored field with
        ''' two read modes, so writing through the plain property changes what both return.
        ''' </summary>
        Public Overloads ReadOnly Property VarDimVal48(ByVal bolNegative As Boolean) As Long
            Get
                ' The same column object and column name are used as in the plain getter, so the
                ' two overloads differ only in the third argument.
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal48Column), Me.dt760_044.VarDimVal48Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A code and the value with the same number are separate columns. Writing VarDimCod49
        ''' leaves VarDimVal49 untouched and the reverse, and nothing in this row keeps the two in
        ''' step.
        ''' </summary>
        Public Property VarDimCod49() As String
            Get
                ' Every read goes back to the row; no copy is cached in this class. A change made
                ' through the table or another reference to the same row is therefore seen on the
                ' next read.
                Return GetFieldString(Me(Me.dt760_044.VarDimCod49Column), Me.dt760_044.VarDimCod49Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A caller compiled with Option Strict Off that assigns a number here gets it
                ' converted to its string form first, so 12 is stored as "12".
                Me.SetField(Me(Me.dt760_044.VarDimCod49Column), value, Me.dt760_044.VarDimCod49Column.ColumnName)
            End Set
        End Property

        Public Overloads Property VarDimVal49() As Long
            Get
                ' The result is a Long, a 64-bit integer, so at this layer an amount has no
                ' fractional part.
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal49Column), Me.dt760_044.VarDimVal49Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Every setter in this row passes its arguments in the same order: the current
                ' cell value, the new value, then the column name.
                Me.SetField(Me(Me.dt760_044.VarDimVal49Column), value, Me.dt760_044.VarDimVal49Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarDimVal49(ByVal bolNegative As Boolean) As Long
            Get
                ' A late-bound call on an Object reference with one Boolean argument resolves to
                ' this getter at run time. Assigning through that form fails because no setter
                ' exists.
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal49Column), Me.dt760_044.VarDimVal49Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod50() As String
            Get
                ' The 50 code follows the same String pattern as 48 and 49. Its value is read
                ' through GetFieldlong under the separate VarDimVal50 name.
                Return GetFieldString(Me(Me.dt760_044.VarDimCod50Column), Me.dt760_044.VarDimCod50Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_044.VarDimCod50Column), value, Me.dt760_044.VarDimCod50Column.ColumnName)
            End Set
        End Property

        Public Overloads Property VarDimVal50() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal50Column), Me.dt760_044.VarDimVal50Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The assigned Long is passed on as given; no range or sign check happens in this
                ' class before SetField.
                Me.SetField(Me(Me.dt760_044.VarDimVal50Column), value, Me.dt760_044.VarDimVal50Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarDimVal50(ByVal bolNegative As Boolean) As Long
            Get
                ' As with the other values, True or False here only changes the last argument; the
                ' cell read is identical.
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal50Column), Me.dt760_044.VarDimVal50Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 99 pair follows the same code and value layout as 48 to 50. A further pair needs bridator
        ''' columns on the table plus the same three properties here, keeping the Overloads keyword
        ''' on both value declarations.
        ''' </summary>
        Public Property VarDimCod99() As String
            Get
                ' Code and value numbering jumps from 50 to 99, and this row declares no accessors
                ' for the numbers in between.
                Return GetFieldString(Me(Me.dt760_044.VarDimCod99Column), Me.dt760_044.VarDimCod99Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_044.VarDimCod99Column), value, Me.dt760_044.VarDimCod99Column.ColumnName)
            End Set
        End Property

        Public Overloads Property VarDimVal99() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal99Column), Me.dt760_044.VarDimVal99Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing VarDimVal99 does not touch VarDimCod99. A caller storing a pair must
                ' assign both properties.
                Me.SetField(Me(Me.dt760_044.VarDimVal99Column), value, Me.dt760_044.VarDimVal99Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property VarDimVal99(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.VarDimVal99Column), Me.dt760_044.VarDimVal99Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here on the fields are amounts only. Each has a read/write property and a read-only
        ''' sign-option overload under the same name, so both declarations must keep Overloads.
        ''' </summary>
        Public Overloads Property TotAltriCompNeg() As Long
            Get
                ' Each accessor names its column twice, once for the indexer and once for the name
                ' argument. A copied accessor must change both, or it reads one column's cell
                ' while passing another column's name.
                Return GetFieldlong(Me(Me.dt760_044.TotAltriCompNegColumn), Me.dt760_044.TotAltriCompNegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The total is stored as assigned. This row never derives it from other fields, so
                ' whoever changes the component amounts must also write it.
                Me.SetField(Me(Me.dt760_044.TotAltriCompNegColumn), value, Me.dt760_044.TotAltriCompNegColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotAltriCompNeg(ByVal bolNegative As Boolean) As Long
            Get
                ' Here, as in every signed overload, only the Boolean differs from the plain
                ' getter, so the two reads of TotAltriCompNeg see the same cell.
                Return GetFieldlong(Me(Me.dt760_044.TotAltriCompNegColumn), Me.dt760_044.TotAltriCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property BonusCap() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.BonusCapColumn), Me.dt760_044.BonusCapColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' A write to BonusCap changes only its own column; no other amount in this row is
                ' recalculated.
                Me.SetField(Me(Me.dt760_044.BonusCapColumn), value, Me.dt760_044.BonusCapColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property BonusCap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.BonusCapColumn), Me.dt760_044.BonusCapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PatentBox_c2() As Long
            Get
                ' PatentBox_c2 and the other amounts that follow are read with False, just like
                ' the numbered values.
                Return GetFieldlong(Me(Me.dt760_044.PatentBox_c2Column), Me.dt760_044.PatentBox_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.PatentBox_c2Column), value, Me.dt760_044.PatentBox_c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PatentBox_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.PatentBox_c2Column), Me.dt760_044.PatentBox_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Documentazione_c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.Documentazione_c3Column), Me.dt760_044.Documentazione_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' A setter called on a row that is not yet added to its table still reads the cell
                ' first, so what that read yields depends on the DataRow state rules, not on this
                ' class.
                Me.SetField(Me(Me.dt760_044.Documentazione_c3Column), value, Me.dt760_044.Documentazione_c3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Documentazione_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.Documentazione_c3Column), Me.dt760_044.Documentazione_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property EsenteImpSocC3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.EsenteImpSocC3Column), Me.dt760_044.EsenteImpSocC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.EsenteImpSocC3Column), value, Me.dt760_044.EsenteImpSocC3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property EsenteImpSocC3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.EsenteImpSocC3Column), Me.dt760_044.EsenteImpSocC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property EsenteImpSocC4() As Long
            Get
                ' EsenteImpSocC4 is a separate column from EsenteImpSocC3. Setting one leaves the
                ' other unchanged.
                Return GetFieldlong(Me(Me.dt760_044.EsenteImpSocC4Column), Me.dt760_044.EsenteImpSocC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.EsenteImpSocC4Column), value, Me.dt760_044.EsenteImpSocC4Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property EsenteImpSocC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.EsenteImpSocC4Column), Me.dt760_044.EsenteImpSocC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ReddDetTOT() As Long
            Get
                ' ReddDetTOT is a stored column, not a sum computed here. Reading it right after
                ' changing a component returns the old total unless the total was also written.
                Return GetFieldlong(Me(Me.dt760_044.ReddDetTOTColumn), Me.dt760_044.ReddDetTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.ReddDetTOTColumn), value, Me.dt760_044.ReddDetTOTColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ReddDetTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ReddDetTOTColumn), Me.dt760_044.ReddDetTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TotCompNeg() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.TotCompNegColumn), Me.dt760_044.TotCompNegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.TotCompNegColumn), value, Me.dt760_044.TotCompNegColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotCompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.TotCompNegColumn), Me.dt760_044.TotCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Differenza() As Long
            Get
                ' Differenza is likewise stored rather than computed from TotCompNeg or any other
                ' field in this row. If the inputs change without a new Differenza being assigned,
                ' it goes stale.
                Return GetFieldlong(Me(Me.dt760_044.DifferenzaColumn), Me.dt760_044.DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.DifferenzaColumn), value, Me.dt760_044.DifferenzaColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.DifferenzaColumn), Me.dt760_044.DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ReddPart_c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ReddPart_c3Column), Me.dt760_044.ReddPart_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.ReddPart_c3Column), value, Me.dt760_044.ReddPart_c3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ReddPart_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ReddPart_c3Column), Me.dt760_044.ReddPart_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ReddPart_TOT() As Long
            Get
                ' ReddPart_TOT is read with False, and its signed companion is the only other way
                ' to read it.
                Return GetFieldlong(Me(Me.dt760_044.ReddPart_TOTColumn), Me.dt760_044.ReddPart_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.ReddPart_TOTColumn), value, Me.dt760_044.ReddPart_TOTColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ReddPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_044.ReddPart_TOTColumn), Me.dt760_044.ReddPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike every other amount in this row, this property has no sign-option overload and is
        ''' declared without Overloads. Adding a signed read means marking both declarations
        ''' Overloads, because VB rejects a mix of overloaded declarations with and without the
        ''' keyword.
        ''' </summary>
        Public Property PerdPart_TOT() As Long
            Get
                ' Because PerdPart_TOT has only this form, PerdPart_TOT(True) does not compile,
                ' and every read of this column goes through the fixed False.
                Return GetFieldlong(Me(Me.dt760_044.PerdPart_TOTColumn), Me.dt760_044.PerdPart_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write path matches all other amounts: the current cell is read first, then
                ' SetField receives it with the new Long and the column name.
                Me.SetField(Me(Me.dt760_044.PerdPart_TOTColumn), value, Me.dt760_044.PerdPart_TOTColumn.ColumnName)
            End Set
        End Property


#End Region '"Class Field Definitions"

    End Class 'ds760_044._760_044Row

End Class 'ds760_044
