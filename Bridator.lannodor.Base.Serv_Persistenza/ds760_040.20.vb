' Gives typed access to the cells of one row of the 760_040 table, through named properties on the
' nested row class. Every getter reads its cell as Me(column), using the column object the table
' exposes, and passes it with that column's name to a base-class helper chosen by the value type:
' GetFieldlong, GetFieldShort, GetFieldString or GetFieldDec. Every setter writes the other way,
' through SetField(Of T) with the same cell and name. Most Long and Decimal fields come as two
' properties sharing one name: a read-write form that always passes False for bolNegative, and a
' read-only form that forwards the caller's flag unchanged. Short and String fields take no flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_040
    Inherits DataSetBase

    Partial Public Class _760_040Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Unlike the fields below, this one is declared only in its flagged read-only form, so
        ''' each caller must choose bolNegative itself, and no setter sits beside it.
        ''' </summary>
        Public ReadOnly Property ResPrecAllogSoc(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is looked up through the DataColumn object rather than by name or
                ' ordinal, so the lookup does not depend on the column's position in the table;
                ' the name is passed only as a separate argument to the helper.
                Return Me.GetFieldlong(Me(Me.dt760_040.ResPrecAllogSocColumn), Me.dt760_040.ResPrecAllogSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The read-write form hard-codes bolNegative as False in its getter, so plain reads and
        ''' assignments both go through this property, while callers that need the flag use the
        ''' overload below.
        ''' </summary>
        Public Property CredImpAllogSoc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CredImpAllogSocColumn), Me.dt760_040.CredImpAllogSocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter targets the same cell and column name that both getter forms read, so
                ' a value written here is what either form then reads from the row.
                Me.SetField(Of Long)(Me(Me.dt760_040.CredImpAllogSocColumn), Value, Me.dt760_040.CredImpAllogSocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A Visual Basic property can be overloaded by bridator parameter list. Calling this form with
        ''' False makes the same GetFieldlong call as the parameterless getter above.
        ''' </summary>
        Public ReadOnly Property CredImpAllogSoc(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is handed to GetFieldlong untouched; any difference between this form
                ' and the parameterless one comes only from how GetFieldlong treats True.
                Return Me.GetFieldlong(Me(Me.dt760_040.CredImpAllogSocColumn), Me.dt760_040.CredImpAllogSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern as CredImpAllogSoc, but bound to its own column; each property names
        ''' its column directly, so changing one binding leaves the others unaffected.
        ''' </summary>
        Public Property CredRipAllogSoc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CredRipAllogSocColumn), Me.dt760_040.CredRipAllogSocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_040.CredRipAllogSocColumn), Value, Me.dt760_040.CredRipAllogSocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, so it cannot be the target of an assignment; writes go through the
        ''' parameterless CredRipAllogSoc.
        ''' </summary>
        Public ReadOnly Property CredRipAllogSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CredRipAllogSocColumn), Me.dt760_040.CredRipAllogSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GetFieldShort takes only the cell and the column name, with no bolNegative argument, so
        ''' this field has one read-write property and no flagged overload.
        ''' </summary>
        Public Property NumModIS231() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.NumModIS231Column), Me.dt760_040.NumModIS231Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value must fit in Short, -32768 to 32767; a wider number fails when it is
                ' converted into Value, before SetField is reached.
                Me.SetField(Of Short)(Me(Me.dt760_040.NumModIS231Column), Value, Me.dt760_040.NumModIS231Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Follows the Long pair pattern: this form always reads with False, and the overload below
        ''' passes the caller's flag.
        ''' </summary>
        Public Property AmmCompVerCOVID() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AmmCompVerCOVIDColumn), Me.dt760_040.AmmCompVerCOVIDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_040.AmmCompVerCOVIDColumn), Value, Me.dt760_040.AmmCompVerCOVIDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Returns the same column as the property above; only the bolNegative argument given to
        ''' GetFieldlong can differ.
        ''' </summary>
        Public ReadOnly Property AmmCompVerCOVID(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AmmCompVerCOVIDColumn), Me.dt760_040.AmmCompVerCOVIDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GetFieldString takes no flag, so text fields have a single read-write property and no
        ''' read-only overload.
        ''' </summary>
        Public Property NumRifTransf() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.NumRifTransfColumn), Me.dt760_040.NumRifTransfColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(Me.dt760_040.NumRifTransfColumn), Value, Me.dt760_040.NumRifTransfColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IR20 and IR21 use the same pair pattern, each bound to its own column; copying the
        ''' pattern for a new field means updating both the column reference and the ColumnName in
        ''' every one of the three calls.
        ''' </summary>
        Public Property IR20() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR20Column), Me.dt760_040.IR20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_040.IR20Column), Value, Me.dt760_040.IR20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR20(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards bolNegative so callers can request the flagged reading of this field
                ' without touching the stored value.
                Return Me.GetFieldlong(Me(Me.dt760_040.IR20Column), Me.dt760_040.IR20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IR21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR21Column), Me.dt760_040.IR21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_040.IR21Column), Value, Me.dt760_040.IR21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR21Column), Me.dt760_040.IR21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Kept in its own column, separate from IR21, so reading or writing one never changes the
        ''' other.
        ''' </summary>
        Public Property IR21CalcImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR21CalcImpColumn), Me.dt760_040.IR21CalcImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_040.IR21CalcImpColumn), Value, Me.dt760_040.IR21CalcImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR21CalcImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR21CalcImpColumn), Me.dt760_040.IR21CalcImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreAceIR and CreAceIRRes below are distinct columns; each pair reads and writes only its
        ''' own cell.
        ''' </summary>
        Public Property CreAceIR() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CreAceIRColumn), Me.dt760_040.CreAceIRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_040.CreAceIRColumn), Value, Me.dt760_040.CreAceIRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreAceIR(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CreAceIRColumn), Me.dt760_040.CreAceIRColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreAceIRRes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CreAceIRResColumn), Me.dt760_040.CreAceIRResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_040.CreAceIRResColumn), Value, Me.dt760_040.CreAceIRResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreAceIRRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.CreAceIRResColumn), Me.dt760_040.CreAceIRResColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IR22c2 and IR22c3 are separate columns with identical accessors; only the column
        ''' reference differs between them.
        ''' </summary>
        Public Property IR22c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR22c2Column), Me.dt760_040.IR22c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_040.IR22c2Column), Value, Me.dt760_040.IR22c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR22c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR22c2Column), Me.dt760_040.IR22c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IR22c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR22c3Column), Me.dt760_040.IR22c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_040.IR22c3Column), Value, Me.dt760_040.IR22c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR22c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR22c3Column), Me.dt760_040.IR22c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IR23 and IR23Mod are likewise two independent columns, each with its own read-write and
        ''' flagged read-only form.
        ''' </summary>
        Public Property IR23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR23Column), Me.dt760_040.IR23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_040.IR23Column), Value, Me.dt760_040.IR23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR23Column), Me.dt760_040.IR23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IR23Mod() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR23ModColumn), Me.dt760_040.IR23ModColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_040.IR23ModColumn), Value, Me.dt760_040.IR23ModColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR23Mod(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR23ModColumn), Me.dt760_040.IR23ModColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IR24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR24Column), Me.dt760_040.IR24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_040.IR24Column), Value, Me.dt760_040.IR24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.IR24Column), Me.dt760_040.IR24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another Long pair; the parameterless getter still passes False explicitly, so its result
        ''' matches DiffZFU(False).
        ''' </summary>
        Public Property DiffZFU() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DiffZFUColumn), Me.dt760_040.DiffZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_040.DiffZFUColumn), Value, Me.dt760_040.DiffZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DiffZFUColumn), Me.dt760_040.DiffZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal fields use GetFieldDec with the same three arguments as GetFieldlong, but return
        ''' Decimal instead of Long, so a fractional value can come back from the cell.
        ''' </summary>
        Public Property IAccDovIR() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_040.IAccDovIRColumn), Me.dt760_040.IAccDovIRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField(Of Decimal) keeps the write typed as Decimal, matching what GetFieldDec
                ' returns on the read side.
                Me.SetField(Of Decimal)(Me(Me.dt760_040.IAccDovIRColumn), Value, Me.dt760_040.IAccDovIRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read-only Decimal form; the flag goes straight through to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property IAccDovIR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_040.IAccDovIRColumn), Me.dt760_040.IAccDovIRColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IAccVerIR() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_040.IAccVerIRColumn), Me.dt760_040.IAccVerIRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_040.IAccVerIRColumn), Value, Me.dt760_040.IAccVerIRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IAccVerIR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_040.IAccVerIRColumn), Me.dt760_040.IAccVerIRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IAccDovIR and IIAccDovIR are separate columns with the same accessor shape, each paired
        ''' with a flagged overload.
        ''' </summary>
        Public Property IIAccDovIR() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_040.IIAccDovIRColumn), Me.dt760_040.IIAccDovIRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_040.IIAccDovIRColumn), Value, Me.dt760_040.IIAccDovIRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IIAccDovIR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_040.IIAccDovIRColumn), Me.dt760_040.IIAccDovIRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This field is read only through the parameterless form, so bridator getter always passes
        ''' False for bolNegative.
        ''' </summary>
        Public Property IIAccVerIR() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_040.IIAccVerIRColumn), Me.dt760_040.IIAccVerIRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writes go through SetField(Of Decimal) on the same cell the getter reads, so the
                ' stored value stays Decimal.
                Me.SetField(Of Decimal)(Me(Me.dt760_040.IIAccVerIRColumn), Value, Me.dt760_040.IIAccVerIRColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
