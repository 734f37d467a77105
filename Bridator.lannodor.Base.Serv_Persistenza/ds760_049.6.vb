' Exposes the fields of one row of the ds760_049 data set as typed properties. Each accessor
' reaches its column through the row's dt760_049 member, reads the cell with the DataRow default
' indexer, and passes the cell value and the column's name to a helper inherited from DataRowBase:
' GetFieldString for the single String field, GetFieldlong for the Long fields, and SetField for
' every write. Each Long field is a pair: a read-write property whose getter always passes False
' to GetFieldlong, and a read-only overload that forwards the caller's Boolean instead. Option
' Strict Off lets implicit narrowing conversions compile, so a type mismatch at a property
' boundary shows up at run time rather than at build time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_049
    Inherits DataSetBase

    Partial Public Class _760_049Row
        Inherits DataRowBase

        ''' <summary>
        ''' The only String field, and the only one without a Boolean overload; its getter calls
        ''' GetFieldString, which takes just the cell value and the column name.
        ''' </summary>
        Public Property IS36Cod5() As String
            Get
                ' The column name is passed separately because a cell value read through the
                ' indexer carries no reference back to its column.
                Return Me.GetFieldString(Me(Me.dt760_049.IS36Cod5Column), Me.dt760_049.IS36Cod5Column.ColumnName)
            End Get
            Set(ByVal AssignedValue As String)
                ' Writes go through SetField rather than assigning Me(column) directly, so any
                ' handling SetField applies runs for every field.
                Me.SetField(Me(Me.dt760_049.IS36Cod5Column), AssignedValue, Me.dt760_049.IS36Cod5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-write member of the pair; any code that writes this field must use it, because the
        ''' Boolean overload below has no setter.
        ''' </summary>
        Public Property IR22_Ist() As Long
            Get
                ' The plain getter hard-codes the flag to False, so row.IR22_Ist and
                ' row.IR22_Ist(False) make identical GetFieldlong calls.
                Return Me.GetFieldlong(Me(Me.dt760_049.IR22_IstColumn), Me.dt760_049.IR22_IstColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                ' SetField gets no Boolean, so the flag plays no part in writes.
                Me.SetField(Me(Me.dt760_049.IR22_IstColumn), AssignedValue, Me.dt760_049.IR22_IstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks the overload by argument count: row.IR22_Ist(True) selects this read-only form
        ''' and forwards True, while a reference without arguments selects the read-write property
        ''' above.
        ''' </summary>
        Public ReadOnly Property IR22_Ist(ByVal bolNegative As Boolean) As Long
            Get
                ' Differs from the plain getter only in the third argument, so both forms read the
                ' same cell.
                Return Me.GetFieldlong(Me(Me.dt760_049.IR22_IstColumn), Me.dt760_049.IR22_IstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A copy of the IR22_Ist pair bound to IR23_IstColumn. When duplicating these blocks,
        ''' rename all five column references in the getter, setter and overload, because a leftover
        ''' reference still compiles and silently reads or writes another field.
        ''' </summary>
        Public Property IR23_Ist() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IR23_IstColumn), Me.dt760_049.IR23_IstColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.IR23_IstColumn), AssignedValue, Me.dt760_049.IR23_IstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This must name the same column as IR23_Ist above; otherwise the flagged and unflagged
        ''' reads of one field would return different cells.
        ''' </summary>
        Public ReadOnly Property IR23_Ist(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IR23_IstColumn), Me.dt760_049.IR23_IstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column object is fetched twice per access, once for the indexer and once for
        ''' ColumnName, and both expressions must name the same column.
        ''' </summary>
        Public Property IR24_Ist() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IR24_IstColumn), Me.dt760_049.IR24_IstColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.IR24_IstColumn), AssignedValue, Me.dt760_049.IR24_IstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR24_Ist(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IR24_IstColumn), Me.dt760_049.IR24_IstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The DataRow indexer throws ArgumentException if the column it receives does not belong
        ''' to this row's table, so IR26_IstColumn must come from the table that owns the row.
        ''' </summary>
        Public Property IR26_Ist() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IR26_IstColumn), Me.dt760_049.IR26_IstColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.IR26_IstColumn), AssignedValue, Me.dt760_049.IR26_IstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR26_Ist(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IR26_IstColumn), Me.dt760_049.IR26_IstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The value is a 64-bit Long, so GetFieldlong's result and anything assigned here must fit
        ''' between about -9.2e18 and 9.2e18.
        ''' </summary>
        Public Property IR27_Ist() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IR27_IstColumn), Me.dt760_049.IR27_IstColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.IR27_IstColumn), AssignedValue, Me.dt760_049.IR27_IstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR27_Ist(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IR27_IstColumn), Me.dt760_049.IR27_IstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' With Option Strict Off, assigning a Double such as 12.5 to this property rounds it to a
        ''' Long before SetField sees it, and assigning a non-numeric String throws
        ''' InvalidCastException.
        ''' </summary>
        Public Property IR28_Ist() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IR28_IstColumn), Me.dt760_049.IR28_IstColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.IR28_IstColumn), AssignedValue, Me.dt760_049.IR28_IstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR28_Ist(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IR28_IstColumn), Me.dt760_049.IR28_IstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern as IR22_Ist. When adding a field, copy both members together so
        ''' every amount keeps bridator flagged overload.
        ''' </summary>
        Public Property AltRegImposta() As Long
            Get
                ' Reads with a False flag, like every other plain getter in this class.
                Return Me.GetFieldlong(Me(Me.dt760_049.AltRegImpostaColumn), Me.dt760_049.AltRegImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.AltRegImpostaColumn), AssignedValue, Me.dt760_049.AltRegImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltRegImposta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.AltRegImpostaColumn), Me.dt760_049.AltRegImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair layout; overload resolution is the only thing that separates AltRegTotImpo
        ''' from AltRegTotImpo(True).
        ''' </summary>
        Public Property AltRegTotImpo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.AltRegTotImpoColumn), Me.dt760_049.AltRegTotImpoColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.AltRegTotImpoColumn), AssignedValue, Me.dt760_049.AltRegTotImpoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltRegTotImpo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.AltRegTotImpoColumn), Me.dt760_049.AltRegTotImpoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter receives the converted Long, not the caller's original value, so SetField
        ''' never sees a fractional or textual input.
        ''' </summary>
        Public Property AltRegAccoRid() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.AltRegAccoRidColumn), Me.dt760_049.AltRegAccoRidColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.AltRegAccoRidColumn), AssignedValue, Me.dt760_049.AltRegAccoRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltRegAccoRid(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.AltRegAccoRidColumn), Me.dt760_049.AltRegAccoRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The order in which these pairs are declared has no effect; each accessor looks up its
        ''' own column on every call.
        ''' </summary>
        Public Property TotAgevZFU() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.TotAgevZFUColumn), Me.dt760_049.TotAgevZFUColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.TotAgevZFUColumn), AssignedValue, Me.dt760_049.TotAgevZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAgevZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.TotAgevZFUColumn), Me.dt760_049.TotAgevZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nothing is cached in the row object; every read goes back to the cell through the
        ''' indexer, so changes made through SetField are visible at once.
        ''' </summary>
        Public Property TotAgAccZFU() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.TotAgAccZFUColumn), Me.dt760_049.TotAgAccZFUColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.TotAgAccZFUColumn), AssignedValue, Me.dt760_049.TotAgAccZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAgAccZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.TotAgAccZFUColumn), Me.dt760_049.TotAgAccZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Despite its name, this field follows the same pattern as the others, and the plain
        ''' getter still passes False.
        ''' </summary>
        Public Property IS89CompNeg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS89CompNegColumn), Me.dt760_049.IS89CompNegColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.IS89CompNegColumn), AssignedValue, Me.dt760_049.IS89CompNegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS89CompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS89CompNegColumn), Me.dt760_049.IS89CompNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A late-bound call with Option Strict Off still resolves to this overload when exactly
        ''' one argument is supplied.
        ''' </summary>
        Public Property IS90ValProd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS90ValProdColumn), Me.dt760_049.IS90ValProdColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.IS90ValProdColumn), AssignedValue, Me.dt760_049.IS90ValProdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS90ValProd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS90ValProdColumn), Me.dt760_049.IS90ValProdColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Deleting only one member of this pair would leave callers of the other form compiling
        ''' against a field that can no longer be written, or no longer read with a flag.
        ''' </summary>
        Public Property IS90PlusvEscl() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS90PlusvEsclColumn), Me.dt760_049.IS90PlusvEsclColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.IS90PlusvEsclColumn), AssignedValue, Me.dt760_049.IS90PlusvEsclColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS90PlusvEscl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS90PlusvEsclColumn), Me.dt760_049.IS90PlusvEsclColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Long type on both the getter and the setter sets the allowed range for
        ''' IK20ResiduoColumn values passed through this row.
        ''' </summary>
        Public Property IK20Residuo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK20ResiduoColumn), Me.dt760_049.IK20ResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.IK20ResiduoColumn), AssignedValue, Me.dt760_049.IK20ResiduoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK20Residuo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK20ResiduoColumn), Me.dt760_049.IK20ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Copying IK20Residuo to create this pair means changing the column name in five places,
        ''' including both ColumnName arguments.
        ''' </summary>
        Public Property IK24Residuo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK24ResiduoColumn), Me.dt760_049.IK24ResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.IK24ResiduoColumn), AssignedValue, Me.dt760_049.IK24ResiduoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK24Residuo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IK24ResiduoColumn), Me.dt760_049.IK24ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes the cell through IS90AgevAnniPrecColumn only; no other property in this
        ''' class touches it.
        ''' </summary>
        Public Property IS90AgevAnniPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS90AgevAnniPrecColumn), Me.dt760_049.IS90AgevAnniPrecColumn.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.IS90AgevAnniPrecColumn), AssignedValue, Me.dt760_049.IS90AgevAnniPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS90AgevAnniPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS90AgevAnniPrecColumn), Me.dt760_049.IS90AgevAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The last pair in the class; new fields are added after it using the same getter, setter
        ''' and read-only overload trio.
        ''' </summary>
        Public Property IS97Totalec1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec1Column), Me.dt760_049.IS97Totalec1Column.ColumnName, False)
            End Get
            Set(ByVal AssignedValue As Long)
                Me.SetField(Me(Me.dt760_049.IS97Totalec1Column), AssignedValue, Me.dt760_049.IS97Totalec1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS97Totalec1(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards bolNegative unchanged, so the effect of True depends entirely on
                ' GetFieldlong in DataRowBase.
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec1Column), Me.dt760_049.IS97Totalec1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
