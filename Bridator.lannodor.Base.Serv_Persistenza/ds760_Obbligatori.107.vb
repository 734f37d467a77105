' Defines a typed table and row pair for table 760_034 of the ds760_Obbligatori data set. The
' table class returns each column as a DataColumn held in a field, makes and casts rows of its own
' row type, and finds a row by a three-part string key. Each row stores its owning table when it
' is built. Each row property then reads or writes its value through that table's column objects.
' Reads go through the base GetField helpers and writes through SetField, both called with the
' column's name. Most decimal fields have two reads: a plain one that passes False, and an
' overload that passes the caller's bolNegative flag.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_034DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The column properties from here on each return the DataColumn stored in a dc field,
        ''' without creating or checking it. Code that indexes a row by one of them, as the row
        ''' class below does, needs that field to be set for this table instance.
        ''' </summary>
        Public ReadOnly Property I_Q22S_Ris_CompColumn() As DataColumn
            Get
                Return Me.dcI_Q22S_Ris_Comp
            End Get
        End Property

        Public ReadOnly Property I_T2S_CompColumn() As DataColumn
            Get
                Return Me.dcI_T2S_Comp
            End Get
        End Property

        Public ReadOnly Property SalIVAFEColumn() As DataColumn
            Get
                Return Me.dcSalIVAFE
            End Get
        End Property

        Public ReadOnly Property Ac1IVAFEColumn() As DataColumn
            Get
                Return Me.dcAc1IVAFE
            End Get
        End Property

        Public ReadOnly Property SalIVIEColumn() As DataColumn
            Get
                Return Me.dcSalIVIE
            End Get
        End Property

        Public ReadOnly Property Ac1IVIEColumn() As DataColumn
            Get
                Return Me.dcAc1IVIE
            End Get
        End Property

        Public ReadOnly Property Ac2IVAFEColumn() As DataColumn
            Get
                Return Me.dcAc2IVAFE
            End Get
        End Property

        Public ReadOnly Property Ac2IVIEColumn() As DataColumn
            Get
                Return Me.dcAc2IVIE
            End Get
        End Property

        ''' <summary>
        ''' The I_ columns sit beside unprefixed columns with the same stem, for example I_SalIVAFE
        ''' beside SalIVAFE. They are separate columns, and nothing in this class keeps the two in
        ''' step.
        ''' </summary>
        Public ReadOnly Property I_SalIVAFEColumn() As DataColumn
            Get
                Return Me.dcI_SalIVAFE
            End Get
        End Property

        Public ReadOnly Property I_Ac1IVAFEColumn() As DataColumn
            Get
                Return Me.dcI_Ac1IVAFE
            End Get
        End Property

        Public ReadOnly Property I_SalIVIEColumn() As DataColumn
            Get
                Return Me.dcI_SalIVIE
            End Get
        End Property

        Public ReadOnly Property I_Ac1IVIEColumn() As DataColumn
            Get
                Return Me.dcI_Ac1IVIE
            End Get
        End Property

        Public ReadOnly Property I_Ac2IVAFEColumn() As DataColumn
            Get
                Return Me.dcI_Ac2IVAFE
            End Get
        End Property

        Public ReadOnly Property I_Ac2IVIEColumn() As DataColumn
            Get
                Return Me.dcI_Ac2IVIE
            End Get
        End Property

        Public ReadOnly Property ImpSosT105_2Column() As DataColumn
            Get
                Return Me.dcImpSosT105_2
            End Get
        End Property

        Public ReadOnly Property I_ImpSosT105_2Column() As DataColumn
            Get
                Return Me.dcI_ImpSosT105_2
            End Get
        End Property

        Public ReadOnly Property TotIRataT_2Column() As DataColumn
            Get
                Return Me.dcTotIRataT_2
            End Get
        End Property

        Public ReadOnly Property I_TotIRataT_2Column() As DataColumn
            Get
                Return Me.dcI_TotIRataT_2
            End Get
        End Property

        Public ReadOnly Property ImpSosMRataI_2Column() As DataColumn
            Get
                Return Me.dcImpSosMRataI_2
            End Get
        End Property

        Public ReadOnly Property I_ImpSosMRataI_2Column() As DataColumn
            Get
                Return Me.dcI_ImpSosMRataI_2
            End Get
        End Property

        Public ReadOnly Property ImpSosQ110Column() As DataColumn
            Get
                Return Me.dcImpSosQ110
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ110Column() As DataColumn
            Get
                Return Me.dcI_ImpSosQ110
            End Get
        End Property

        ''' <summary>
        ''' Q102S_Comp and Q15S_Comp have Q102E_Comp and Q15E_Comp counterparts further down, each
        ''' also with an I_ column, so four columns share each Q stem.
        ''' </summary>
        Public ReadOnly Property Q102S_CompColumn() As DataColumn
            Get
                Return Me.dcQ102S_Comp
            End Get
        End Property

        Public ReadOnly Property Q15S_CompColumn() As DataColumn
            Get
                Return Me.dcQ15S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q102S_CompColumn() As DataColumn
            Get
                Return Me.dcI_Q102S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q15S_CompColumn() As DataColumn
            Get
                Return Me.dcI_Q15S_Comp
            End Get
        End Property

        Public ReadOnly Property Q102E_CompColumn() As DataColumn
            Get
                Return Me.dcQ102E_Comp
            End Get
        End Property

        Public ReadOnly Property Q15E_CompColumn() As DataColumn
            Get
                Return Me.dcQ15E_Comp
            End Get
        End Property

        Public ReadOnly Property IVAFEE_CompColumn() As DataColumn
            Get
                Return Me.dcIVAFEE_Comp
            End Get
        End Property

        Public ReadOnly Property IVIEE_CompColumn() As DataColumn
            Get
                Return Me.dcIVIEE_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q102E_CompColumn() As DataColumn
            Get
                Return Me.dcI_Q102E_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q15E_CompColumn() As DataColumn
            Get
                Return Me.dcI_Q15E_Comp
            End Get
        End Property

        Public ReadOnly Property I_IVAFEE_CompColumn() As DataColumn
            Get
                Return Me.dcI_IVAFEE_Comp
            End Get
        End Property

        Public ReadOnly Property I_IVIEE_CompColumn() As DataColumn
            Get
                Return Me.dcI_IVIEE_Comp
            End Get
        End Property

        ''' <summary>
        ''' The ImpSosQ58, ImpSosQ60 and ImpSosQ61 columns come in IIRata and IRata_2 pairs, each
        ''' with its own I_ column, so any change to one stem usually touches four properties.
        ''' </summary>
        Public ReadOnly Property ImpSosQ58IIRataColumn() As DataColumn
            Get
                Return Me.dcImpSosQ58IIRata
            End Get
        End Property

        Public ReadOnly Property ImpSosQ58IRata_2Column() As DataColumn
            Get
                Return Me.dcImpSosQ58IRata_2
            End Get
        End Property

        Public ReadOnly Property ImpSosQ60IIRataColumn() As DataColumn
            Get
                Return Me.dcImpSosQ60IIRata
            End Get
        End Property

        Public ReadOnly Property ImpSosQ60IRata_2Column() As DataColumn
            Get
                Return Me.dcImpSosQ60IRata_2
            End Get
        End Property

        Public ReadOnly Property ImpSosQ61IIRataColumn() As DataColumn
            Get
                Return Me.dcImpSosQ61IIRata
            End Get
        End Property

        Public ReadOnly Property ImpSosQ61IRata_2Column() As DataColumn
            Get
                Return Me.dcImpSosQ61IRata_2
            End Get
        End Property

        Public ReadOnly Property ImpSosQ100Column() As DataColumn
            Get
                Return Me.dcImpSosQ100
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ58IIRataColumn() As DataColumn
            Get
                Return Me.dcI_ImpSosQ58IIRata
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ58IRata_2Column() As DataColumn
            Get
                Return Me.dcI_ImpSosQ58IRata_2
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ60IIRataColumn() As DataColumn
            Get
                Return Me.dcI_ImpSosQ60IIRata
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ60IRata_2Column() As DataColumn
            Get
                Return Me.dcI_ImpSosQ60IRata_2
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ61IIRataColumn() As DataColumn
            Get
                Return Me.dcI_ImpSosQ61IIRata
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ61IRata_2Column() As DataColumn
            Get
                Return Me.dcI_ImpSosQ61IRata_2
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ100Column() As DataColumn
            Get
                Return Me.dcI_ImpSosQ100
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is also the third value FindByKey passes to Rows.Find, so it takes part in
        ''' row lookup as well as being a data column.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count counts rows in the Deleted state until AcceptChanges removes them, so
                ' this can be higher than the number of live rows.
                Return Me.Rows.Count
            End Get

        End Property

        ''' <summary>
        ''' The index is the position in Rows, and an index out of range throws. The row returned
        ''' may be in the Deleted state, and reading bridator fields then throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_034Row
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row of this table a
                ' _760_034Row. Rows(index) follows the order rows were added, not key order.
                Return CType(Me.Rows(index), _760_034Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance of this derived type, which is
            ' why the cast holds. It copies no rows.
            Dim dt As _760_034DataTable = CType(MyBase.Clone, _760_034DataTable)
            ' InitVars runs on the copy before it is returned, so the copy is ready for its column
            ' properties to be used.
            dt.InitVars()
            Return dt
        End Function

        Public Function New_760_034Row() As _760_034Row
            ' NewRow goes through NewRowFromBuilder, so the result is a _760_034Row. It stays
            ' detached, outside Rows, until Add_760_034Row is called.
            Return CType(Me.NewRow, _760_034Row)
        End Function

        Public Sub Remove_760_034Row(ByVal row As _760_034Row)
            ' Rows.Remove drops the row outright instead of marking it Deleted, so a later update
            ' that looks at row states sees no deletion for it.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add throws if the row already belongs to a table, or if bridator key duplicates an
        ''' existing row or leaves a key column null.
        ''' </summary>
        Public Sub Add_760_034Row(ByVal row As _760_034Row)
            ' Fill the key fields of a row from New_760_034Row before this call. After it, the row
            ' is in the Added state and shows up in Count, Item, the enumerator and FindByKey.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator walks Rows, so it yields Deleted rows too, and each item is typed as
            ' Object and needs casting to _760_034Row.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this for every new row, including rows made by NewRow, loading and
            ' Clone. That is what makes all rows of this table the typed row class.
            Return New _760_034Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type for row arrays it builds, for example the arrays returned
            ' by Select, so they hold _760_034Row elements.
            Return GetType(_760_034Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_034Row
            ' Rows.Find matches the three values against the primary key columns in the key's own
            ' order. A key of a different length, or no primary key at all, throws. No match
            ' returns Nothing, which the cast passes through. For example, FindByKey("A", "B",
            ' "1") looks up the key {"A", "B", "1"}, so the arguments must be given in the order
            ' the key declares its columns.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_034Row)
        End Function


    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_034Row
        Inherits DataRowBase

        ''' <summary>
        ''' The attribute on this class makes the debugger step over its members, so breakpoints set
        ''' inside these accessors are the way to stop here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by the builder at this point. Storing it as the typed table
            ' lets every property reach its column objects without casting again.
            Me.dt760_034 = CType(Me.Table, _760_034DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Me(column) reads the row's current value and throws on a Deleted row. The helper
                ' receives both that value and the column name.
                Return Me.GetFieldString(Me(dt760_034.FLAGColumn), dt760_034.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Every setter follows this pattern: the current value, the new value and the
                ' column name go to SetField, which decides what is written.
                Me.SetField(Me(dt760_034.FLAGColumn), Value, dt760_034.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String

            Get
                Return Me.GetFieldString(Me(dt760_034.DatVarColumn), dt760_034.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_034.DatVarColumn), Value, dt760_034.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String

            Get
                Return Me.GetFieldString(Me(dt760_034.OraVarColumn), dt760_034.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_034.OraVarColumn), Value, dt760_034.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String

            Get
                Return Me.GetFieldString(Me(dt760_034.FlagEditColumn), dt760_034.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_034.FlagEditColumn), Value, dt760_034.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String

            Get
                Return Me.GetFieldString(Me(dt760_034.ChiavePadreColumn), dt760_034.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ChiavePadre is the first value FindByKey passes, so changing it on a row that is
                ' already in the table changes how that row is found.
                Me.SetField(Me(dt760_034.ChiavePadreColumn), Value, dt760_034.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String

            Get
                Return Me.GetFieldString(Me(dt760_034.ChiaveCustomColumn), dt760_034.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ChiaveCustom is the second value FindByKey passes, so the same care applies as
                ' for ChiavePadre when it is set after the row is added.
                Me.SetField(Me(dt760_034.ChiaveCustomColumn), Value, dt760_034.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property DicOrig() As String

            Get
                Return Me.GetFieldString(Me(dt760_034.DicOrigColumn), dt760_034.DicOrigColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_034.DicOrigColumn), Value, dt760_034.DicOrigColumn.ColumnName)
            End Set
        End Property


        Public Property Calc_X() As Short
            Get
                ' The getter applies no range check. Whatever the column holds is read through
                ' GetFieldShort, even a value the setter below would refuse.
                Return Me.GetFieldShort(Me(dt760_034.Calc_XColumn), dt760_034.Calc_XColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the text of the number, but for a Short only
                ' "0" and "1" pass, since no other value's text occurs in "0|1". A rejected value
                ' only shows a message box and is not written, so the field keeps bridator previous
                ' value and the setter returns without an error. A caller cannot tell the write
                ' was refused unless it reads the field back.
                If Not "0|1".Contains(Value.ToString) Then
                    ' The message includes the refused number. Setting Calc_X to 2 shows "Il
                    ' valore 2 ..." and leaves the field unchanged.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_X della tabella 760_034", Value.ToString))
                Else
                    ' Only an accepted 0 or 1 reaches SetField, and it is passed as a Short.
                    Me.SetField(Me(dt760_034.Calc_XColumn), Value, dt760_034.Calc_XColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property DataVer() As String
            Get
                Return Me.GetFieldString(Me(dt760_034.DataVerColumn), dt760_034.DataVerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_034.DataVerColumn), Value, dt760_034.DataVerColumn.ColumnName)
            End Set
        End Property

        Public Property NumVer() As String
            Get
                Return Me.GetFieldString(Me(dt760_034.NumVerColumn), dt760_034.NumVerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_034.NumVerColumn), Value, dt760_034.NumVerColumn.ColumnName)
            End Set
        End Property

        Public Property SalIrpeg() As Decimal
            Get
                ' The plain getter is the same as SalIrpeg(False), since both pass False as the
                ' last argument to GetFieldDec.
                Return Me.GetFieldDec(Me(dt760_034.SalIrpegColumn), dt760_034.SalIrpegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_034.SalIrpegColumn), Value, dt760_034.SalIrpegColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload only changes the flag given to GetFieldDec. It has no setter, so writes
        ''' always go through the plain property.
        ''' </summary>
        Public ReadOnly Property SalIrpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_034.SalIrpegColumn), dt760_034.SalIrpegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SalIrap() As Decimal
            Get
                ' The same pairing holds for SalIrap: the plain getter passes False and the
                ' overload passes the caller's flag, for example SalIrap(True) versus SalIrap.
                Return Me.GetFieldDec(Me(dt760_034.SalIrapColumn), dt760_034.SalIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_034.SalIrapColumn), Value, dt760_034.SalIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalIrap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_034.SalIrapColumn), dt760_034.SalIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac1Irpeg() As Decimal
            Get
                ' Ac1Irpeg follows the same pattern, so SalIrpeg and Ac1Irpeg differ only in the
                ' column they read.
                Return Me.GetFieldDec(Me(dt760_034.Ac1IrpegColumn), dt760_034.Ac1IrpegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_034.Ac1IrpegColumn), Value, dt760_034.Ac1IrpegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1Irpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_034.Ac1IrpegColumn), dt760_034.Ac1IrpegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac1Irap() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_034.Ac1IrapColumn), dt760_034.Ac1IrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_034.Ac1IrapColumn), Value, dt760_034.Ac1IrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1Irap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_034.Ac1IrapColumn), dt760_034.Ac1IrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSosAgr() As Decimal
            Get
                ' ImpSosAgr reads with False just like the other decimal getters. A caller that
                ' needs the flag set must call ImpSosAgr(True) explicitly.
                Return Me.GetFieldDec(Me(dt760_034.ImpSosAgrColumn), dt760_034.ImpSosAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_034.ImpSosAgrColumn), Value, dt760_034.ImpSosAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_034.ImpSosAgrColumn), dt760_034.ImpSosAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccVersTS() As Decimal
            Get
                ' EccVersTS follows the same getter and setter pattern as the decimal properties
                ' above.
                Return Me.GetFieldDec(Me(dt760_034.EccVersTSColumn), dt760_034.EccVersTSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_034.EccVersTSColumn), Value, dt760_034.EccVersTSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccVersTS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_034.EccVersTSColumn), dt760_034.EccVersTSColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccAgrRU() As Decimal
            Get
                ' Unlike the decimal properties above, EccAgrRU has no bolNegative overload here,
                ' so reads of this column always pass False to GetFieldDec.
                Return Me.GetFieldDec(Me(dt760_034.EccAgrRUColumn), dt760_034.EccAgrRUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_034.EccAgrRUColumn), Value, dt760_034.EccAgrRUColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
