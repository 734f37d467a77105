' Defines a typed table and its typed row on top of the framework's data-set base classes. The
' table exposes each column through a read-only property backed by a cached DataColumn field, and
' hands out rows of one typed class. Each row reads and writes its fields through the base row's
' GetField and SetField helpers. Rows are created only through the table's NewRowFromBuilder
' override, so each row can cast its Table to the typed table once in its constructor and keep
' that reference for all its accessors. Callers create a row with New_760_029Row, fill it, add it
' with Add_760_029Row, and look rows up again with FindByKey using a three-part key.
Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region " Properties "
        ''' <summary>
        ''' Each column property in this region returns the DataColumn held in its dc field rather
        ''' than searching Columns by name, so a call costs only a field read and returns whatever
        ''' column that field was last set to for this instance of the table.
        ''' </summary>
        Public ReadOnly Property TR_VRataTot_ComColumn() As DataColumn
            Get
                Return Me.dcTR_VRataTot_Com
            End Get
        End Property

        Public ReadOnly Property TR_ImpRat_AddColumn() As DataColumn
            Get
                Return Me.dcTR_ImpRat_Add
            End Get
        End Property

        Public ReadOnly Property TR_Rata_AddColumn() As DataColumn
            Get
                Return Me.dcTR_Rata_Add
            End Get
        End Property

        Public ReadOnly Property TR_IIRata_AddColumn() As DataColumn
            Get
                Return Me.dcTR_IIRata_Add
            End Get
        End Property

        Public ReadOnly Property TR_IIRataInt_AddColumn() As DataColumn
            Get
                Return Me.dcTR_IIRataInt_Add
            End Get
        End Property

        Public ReadOnly Property TR_IIRataTot_AddColumn() As DataColumn
            Get
                Return Me.dcTR_IIRataTot_Add
            End Get
        End Property

        Public ReadOnly Property TR_IIIRata_AddColumn() As DataColumn
            Get
                Return Me.dcTR_IIIRata_Add
            End Get
        End Property

        Public ReadOnly Property TR_IIIRataInt_AddColumn() As DataColumn
            Get
                Return Me.dcTR_IIIRataInt_Add
            End Get
        End Property

        Public ReadOnly Property TR_IIIRataTot_AddColumn() As DataColumn
            Get
                Return Me.dcTR_IIIRataTot_Add
            End Get
        End Property

        Public ReadOnly Property TR_IVRata_AddColumn() As DataColumn
            Get
                Return Me.dcTR_IVRata_Add
            End Get
        End Property

        Public ReadOnly Property TR_IVRataInt_AddColumn() As DataColumn
            Get
                Return Me.dcTR_IVRataInt_Add
            End Get
        End Property

        Public ReadOnly Property TR_IVRataTot_AddColumn() As DataColumn
            Get
                Return Me.dcTR_IVRataTot_Add
            End Get
        End Property

        Public ReadOnly Property TR_VRata_AddColumn() As DataColumn
            Get
                Return Me.dcTR_VRata_Add
            End Get
        End Property

        Public ReadOnly Property TR_VRataInt_AddColumn() As DataColumn
            Get
                Return Me.dcTR_VRataInt_Add
            End Get
        End Property

        Public ReadOnly Property TR_VRataTot_AddColumn() As DataColumn
            Get
                Return Me.dcTR_VRataTot_Add
            End Get
        End Property

        ''' <summary>
        ''' Like the others in this region, this property has no setter, so callers can read the
        ''' column object but cannot swap it for another one through the table.
        ''' </summary>
        Public ReadOnly Property NumModZoneFrancheColumn() As DataColumn
            Get
                Return Me.dcNumModZoneFranche
            End Get
        End Property

        Public ReadOnly Property RipRF_QSezXVIIIColumn() As DataColumn
            Get
                Return Me.dcRipRF_QSezXVIII
            End Get
        End Property

        Public ReadOnly Property Q62ReddFlagColumn() As DataColumn
            Get
                Return Me.dcQ62ReddFlag
            End Get
        End Property

        Public ReadOnly Property ReddImpr_PColumn() As DataColumn
            Get
                Return Me.dcReddImpr_P
            End Get
        End Property

        Public ReadOnly Property ReddImpMar_PColumn() As DataColumn
            Get
                Return Me.dcReddImpMar_P
            End Get
        End Property

        Public ReadOnly Property ReddPartecip_PColumn() As DataColumn
            Get
                Return Me.dcReddPartecip_P
            End Get
        End Property

        Public ReadOnly Property ReddDiv_PColumn() As DataColumn
            Get
                Return Me.dcReddDiv_P
            End Get
        End Property

        Public ReadOnly Property ReddTerr_PColumn() As DataColumn
            Get
                Return Me.dcReddTerr_P
            End Get
        End Property

        Public ReadOnly Property ReddFabb_PColumn() As DataColumn
            Get
                Return Me.dcReddFabb_P
            End Get
        End Property

        Public ReadOnly Property PlusvNatFin_PColumn() As DataColumn
            Get
                Return Me.dcPlusvNatFin_P
            End Get
        End Property

        Public ReadOnly Property ReddCompl_PColumn() As DataColumn
            Get
                Return Me.dcReddCompl_P
            End Get
        End Property

        Public ReadOnly Property CredImp_PColumn() As DataColumn
            Get
                Return Me.dcCredImp_P
            End Get
        End Property

        Public ReadOnly Property PerdScomp_PColumn() As DataColumn
            Get
                Return Me.dcPerdScomp_P
            End Get
        End Property

        Public ReadOnly Property ACEStartLib_PColumn() As DataColumn
            Get
                Return Me.dcACEStartLib_P
            End Get
        End Property

        Public ReadOnly Property ReddImpon_PColumn() As DataColumn
            Get
                Return Me.dcReddImpon_P
            End Get
        End Property

        Public ReadOnly Property ImpReddImpon_PColumn() As DataColumn
            Get
                Return Me.dcImpReddImpon_P
            End Get
        End Property

        Public ReadOnly Property DetrazImp_PColumn() As DataColumn
            Get
                Return Me.dcDetrazImp_P
            End Get
        End Property

        Public ReadOnly Property ImpNetta_PColumn() As DataColumn
            Get
                Return Me.dcImpNetta_P
            End Get
        End Property

        Public ReadOnly Property AltCredImp_PColumn() As DataColumn
            Get
                Return Me.dcAltCredImp_P
            End Get
        End Property

        Public ReadOnly Property RitTot_PColumn() As DataColumn
            Get
                Return Me.dcRitTot_P
            End Get
        End Property

        Public ReadOnly Property Ires_PColumn() As DataColumn
            Get
                Return Me.dcIres_P
            End Get
        End Property

        Public ReadOnly Property CredImpRU_PColumn() As DataColumn
            Get
                Return Me.dcCredImpRU_P
            End Get
        End Property

        Public ReadOnly Property EccPrecDic_PColumn() As DataColumn
            Get
                Return Me.dcEccPrecDic_P
            End Get
        End Property

        Public ReadOnly Property EccCompF24_PColumn() As DataColumn
            Get
                Return Me.dcEccCompF24_P
            End Get
        End Property

        Public ReadOnly Property AccEcc_PColumn() As DataColumn
            Get
                Return Me.dcAccEcc_P
            End Get
        End Property

        Public ReadOnly Property IresDeb_PColumn() As DataColumn
            Get
                Return Me.dcIresDeb_P
            End Get
        End Property

        Public ReadOnly Property IresCre_PColumn() As DataColumn
            Get
                Return Me.dcIresCre_P
            End Get
        End Property

        Public ReadOnly Property N6DaRH9_IresColumn() As DataColumn
            Get
                Return Me.dcN6DaRH9_Ires
            End Get
        End Property

        Public ReadOnly Property S430FlagColumn() As DataColumn
            Get
                Return Me.dcS430Flag
            End Get
        End Property

        Public ReadOnly Property S430Column() As DataColumn
            Get
                Return Me.dcS430
            End Get
        End Property

        Public ReadOnly Property Q43c17ManColumn() As DataColumn
            Get
                Return Me.dcQ43c17Man
            End Get
        End Property

        Public ReadOnly Property Q43c17EccRVColumn() As DataColumn
            Get
                Return Me.dcQ43c17EccRV
            End Get
        End Property

        Public ReadOnly Property N18DaRUColumn() As DataColumn
            Get
                Return Me.dcN18DaRU
            End Get
        End Property

        Public ReadOnly Property N18DaRSColumn() As DataColumn
            Get
                Return Me.dcN18DaRS
            End Get
        End Property

        Public ReadOnly Property NumModZESColumn() As DataColumn
            Get
                Return Me.dcNumModZES
            End Get
        End Property

        ''' <summary>
        ''' FindByKey takes a third key argument with this same name; the match itself is made by
        ''' Rows.Find against the table's primary key columns, not through this property.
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
#End Region

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so this can be
        ''' larger than the number of rows whose fields can still be read; an empty table gives 0.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_029Row
            Get
                ' The cast cannot fail because every row of this table is a _760_029Row. An index
                ' outside 0 to Count - 1 throws IndexOutOfRangeException. A Deleted row is
                ' returned too, and reading bridator fields throws DeletedRowInaccessibleException.
                Return CType(Me.Rows(index), _760_029Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            ' MyBase.Clone copies the schema and constraints but no rows, so the returned table
            ' starts empty whatever this one holds.
            Dim cln As _760_029DataTable = CType(MyBase.Clone(), _760_029DataTable)
            ' The copy gets bridator own InitVars call, so bridator column accessors work against the copy's
            ' columns. Without it they would not be set up for the new table.
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_029Row() As _760_029Row
            ' NewRow builds the row through NewRowFromBuilder, so the cast cannot fail. The row
            ' starts detached with the columns' default values, and Count, Item and FindByKey do
            ' not see it until Add_760_029Row puts it in Rows.
            Return CType(Me.NewRow(), _760_029Row)
        End Function

        Public Sub Remove_760_029Row(ByVal row As _760_029Row)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so afterwards the table keeps no deleted row for it that a data adapter
            ' update could send.
            Me.Rows.Remove(row)
        End Sub

        Public Overloads Sub Add_760_029Row(ByVal row As _760_029Row)
            ' Rows.Add appends the row and enforces the table's constraints. If a primary key is
            ' set, a row whose key values match an existing row raises ConstraintException, and a
            ' row that already belongs to a table raises ArgumentException.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Implementing IEnumerable lets For Each run over the table directly. Items come out
            ' typed as Object, so a loop variable declared as _760_029Row casts each one.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this for every row it creates, including those from NewRow and from
            ' loading data. That is why each row in Rows is a _760_029Row, and why the casts in
            ' Item, New_760_029Row and FindByKey hold.
            Return New _760_029Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Reports the same row type that NewRowFromBuilder creates, so DataTable's idea of its
            ' row type matches the rows it actually holds.
            Return GetType(_760_029Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_029Row
            ' Rows.Find matches the three values against the table's PrimaryKey columns by
            ' position, so the key must have three columns in the same order as the arguments.
            ' With no primary key set it throws MissingPrimaryKeyException, and with no matching
            ' row it returns Nothing, which the cast passes through to the caller.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_029Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New must run first so the row is attached to its table before Me.Table is
            ' read on the next line.
            MyBase.New(rb)
            ' The cast holds because only NewRowFromBuilder calls this constructor. Every accessor
            ' below reaches its column through this cached reference instead of casting Me.Table
            ' on each call.
            dt760_029 = CType(Me.Table, _760_029DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Me(column) reads the field's current value. That value and the column name go to
                ' GetFieldString, which returns the String result. Every getter in this class
                ' follows this shape, using GetFieldShort or GetFieldLong as the type requires.
                Return Me.GetFieldString(Me(dt760_029.FLAGColumn), dt760_029.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the field's current value as well as the new one and the
                ' column name. Every setter below calls it in this same shape.
                Me.SetField(Me(dt760_029.FLAGColumn), Value, dt760_029.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_029.DatVarColumn), dt760_029.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_029.DatVarColumn), Value, dt760_029.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_029.OraVarColumn), dt760_029.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_029.OraVarColumn), Value, dt760_029.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_029.FlagEditColumn), dt760_029.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_029.FlagEditColumn), Value, dt760_029.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                ' FindByKey takes an argument with this name as the first of its three key values,
                ' so if this column is part of the primary key, editing it on a row already in
                ' Rows changes the key that row is found under.
                Return Me.GetFieldString(Me(dt760_029.ChiavePadreColumn), dt760_029.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_029.ChiavePadreColumn), Value, dt760_029.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                ' Same key consideration as ChiavePadre, as FindByKey's second argument.
                Return Me.GetFieldString(Me(dt760_029.ChiaveCustomColumn), dt760_029.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_029.ChiaveCustomColumn), Value, dt760_029.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_N() As Short
            Get
                ' The getter does no range check of its own, so a value written to the column
                ' directly through Me(column) comes back as stored, even if the setter below would
                ' refuse it.
                Return Me.GetFieldShort(Me(dt760_029.Calc_NColumn), dt760_029.Calc_NColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only 0, 1 and 2 reach SetField. Any other value shows a message box and returns,
                ' so the field keeps bridator previous value and the caller gets nothing back to tell
                ' it the assignment was refused.
                Select Case Value
                    ' An accepted value matches this empty Case and leaves the Select with nothing
                    ' done, then reaches SetField. For example, Value = 2 is written as 2, while
                    ' Value = 3 goes to Case Else instead.
                    Case 0, 2, 1
                    ' MsgBox is modal, so the setter blocks until the message is closed; the text
                    ' is built with String.Format from the rejected value.
                    Case Else : MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_N della tabella 760_029", Value.ToString))
                        ' Leaving here skips the SetField below. The row keeps bridator old Calc_N and
                        ' is not changed by this call.
                        Exit Property
                End Select
                Me.SetField(Me(dt760_029.Calc_NColumn), Value, dt760_029.Calc_NColumn.ColumnName)
            End Set
        End Property

        Public Property TipoIns() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_029.TipoInsColumn), dt760_029.TipoInsColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Unlike Calc_N, this setter passes any Short straight to SetField with no
                ' allowed-value check, so negative or large values are stored as given.
                Me.SetField(Me(dt760_029.TipoInsColumn), Value, dt760_029.TipoInsColumn.ColumnName)
            End Set
        End Property

        Public Property N1DaRF66() As Long
            Get
                ' The parameterless getter is the overload below with bolNegative fixed at False,
                ' so N1DaRF66 and N1DaRF66(False) return the same result. Only this form has a
                ' setter.
                Return Me.GetFieldLong(Me(dt760_029.N1DaRF66Column), dt760_029.N1DaRF66Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no bolNegative flag, so the Long is written as given whichever
                ' way later reads pass the flag.
                Me.SetField(Me(dt760_029.N1DaRF66Column), Value, dt760_029.N1DaRF66Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload lets a caller pass True for bolNegative. What GetFieldLong does
        ''' with the flag is decided in that helper, and both forms read the same column.
        ''' </summary>
        Public ReadOnly Property N1DaRF66(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_029.N1DaRF66Column), dt760_029.N1DaRF66Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRF() As Long
            Get
                ' N1DaRF repeats the N1DaRF66 pair: a read-write property that reads with
                ' bolNegative False, plus a read-only overload taking the flag.
                Return Me.GetFieldLong(Me(dt760_029.N1DaRFColumn), dt760_029.N1DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N1DaRFColumn), Value, dt760_029.N1DaRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_029.N1DaRFColumn), dt760_029.N1DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRF73() As Long
            Get
                ' Same pattern as N1DaRF66: the parameterless read passes False for bolNegative.
                Return Me.GetFieldLong(Me(dt760_029.N1DaRF73Column), dt760_029.N1DaRF73Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N1DaRF73Column), Value, dt760_029.N1DaRF73Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRF73(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_029.N1DaRF73Column), dt760_029.N1DaRF73Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRJ() As Long
            Get
                ' Same pattern: the getter passes False, and the overload below passes the
                ' caller's flag.
                Return Me.GetFieldLong(Me(dt760_029.N1DaRJColumn), dt760_029.N1DaRJColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N1DaRJColumn), Value, dt760_029.N1DaRJColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRJ(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_029.N1DaRJColumn), dt760_029.N1DaRJColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRS() As Long
            Get
                ' Same pattern again for N1DaRS: the setter writes the Long unchanged, and only
                ' the reads differ by bolNegative.
                Return Me.GetFieldLong(Me(dt760_029.N1DaRSColumn), dt760_029.N1DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N1DaRSColumn), Value, dt760_029.N1DaRSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_029.N1DaRSColumn), dt760_029.N1DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRH7c2() As Long
            Get
                ' N1DaRH7c2, N1DaRH7c1 and N1DaRH8 keep the same pairing, each with a read-only
                ' overload right after its read-write property.
                Return Me.GetFieldLong(Me(dt760_029.N1DaRH7c2Column), dt760_029.N1DaRH7c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N1DaRH7c2Column), Value, dt760_029.N1DaRH7c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRH7c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_029.N1DaRH7c2Column), dt760_029.N1DaRH7c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRH7c1() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_029.N1DaRH7c1Column), dt760_029.N1DaRH7c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N1DaRH7c1Column), Value, dt760_029.N1DaRH7c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRH7c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_029.N1DaRH7c1Column), dt760_029.N1DaRH7c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRH8() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_029.N1DaRH8Column), dt760_029.N1DaRH8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N1DaRH8Column), Value, dt760_029.N1DaRH8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRH8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_029.N1DaRH8Column), dt760_029.N1DaRH8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N1DaRS184c6 has only the read-write form, so a caller cannot pass bolNegative for this
        ''' column and every read through it uses False.
        ''' </summary>
        Public Property N1DaRS184c6() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_029.N1DaRS184c6Column), dt760_029.N1DaRS184c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.N1DaRS184c6Column), Value, dt760_029.N1DaRS184c6Column.ColumnName)
            End Set
        End Property

    End Class

End Class
