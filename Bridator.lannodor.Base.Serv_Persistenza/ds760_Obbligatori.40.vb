' Defines part of a typed DataTable and its typed row for the 760_029 table inside the
' ds760_Obbligatori dataset. The table exposes each column as a read-only DataColumn property
' backed by a field. It builds, finds, adds and removes rows through the standard
' DataRowCollection, and NewRowFromBuilder makes each row a _760_029Row. Each row caches its
' owning table when it is constructed, then reads and writes each cell by passing that table's
' column, and the column's name, to the DataRowBase field helpers. Rows therefore have to come
' from this table's row-building path, and FindByKey depends on a three-column primary key being
' set on the table.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_029DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each ...Column property returns the DataColumn held in its field at the moment of the
        ''' call, with no lookup by name and no check. Adding or renaming a column accessor
        ''' therefore means touching only the field and a getter of this shape.
        ''' </summary>
        Public ReadOnly Property TR_VRataTot_ComColumn() As DataColumn
            Get
                Return Me.dcTR_VRataTot_Com
            End Get
        End Property
        ''' <summary>
        ''' The TR_ accessors with the _Add suffix follow a fixed scheme. There are single
        ''' TR_ImpRat_Add and TR_Rata_Add columns, then, for each roman-numeral prefix from II to V,
        ''' a Rata, a RataInt and a RataTot column. TR_VRataTot_Com above is the one accessor in
        ''' this set with the _Com suffix.
        ''' </summary>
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
        ''' <summary>
        ''' From ReddImpr_P down to IresCre_P, every accessor ends in _P and has the same body,
        ''' returning its own field. They differ only in which field they hand back, so a wrong
        ''' field name in one getter would silently expose another column.
        ''' </summary>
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

        ''' <summary>
        ''' S430Flag and S430 are separate columns, each with its own field. Reading one never
        ''' touches the other.
        ''' </summary>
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
        ''' Sys_NumArc is also the third value FindByKey passes to Rows.Find, after ChiavePadre and
        ''' ChiaveCustom.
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


        ''' <summary>
        ''' Count reads Rows.Count at each call. It therefore includes rows whose RowState is
        ''' Deleted, which stay in the collection until their changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is a position in Rows, not a key, and an out-of-range index throws
        ''' IndexOutOfRangeException from the collection. The cast holds because NewRowFromBuilder
        ''' creates every row as a _760_029Row, and rows marked Deleted are returned like any other.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_029Row
            Get
                Return CType(Me.Rows(index), _760_029Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            ' The copy's type comes from MyBase.Clone. The CType only narrows the reference and
            ' would throw InvalidCastException if that call returned a table of another type.
            Dim _clone As _760_029DataTable = CType(MyBase.Clone, _760_029DataTable)
            ' InitVars runs on the copy before it is returned, so callers never see the copy
            ' before bridator column fields are prepared.
            _clone.InitVars()
            Return _clone
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast succeeds. The returned row is
        ''' detached and is not part of the table until it is passed to Add_760_029Row or Rows.Add.
        ''' </summary>
        Public Function New_760_029Row() As _760_029Row
            Return CType(Me.NewRow, _760_029Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, instead of marking it Deleted
        ''' as row.Delete does. No pending delete is left for later change tracking, and a row that
        ''' is not in this table's collection throws.
        ''' </summary>
        Public Sub Remove_760_029Row(ByVal row As _760_029Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add throws ArgumentException if the row already belongs to a table, including this
        ''' one. It throws ConstraintException if a primary key or unique constraint on the table
        ''' would be duplicated.
        ''' </summary>
        Public Sub Add_760_029Row(ByVal row As _760_029Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run directly over the table. Items come back typed as Object but are
        ''' _760_029Row instances, so, with Option Strict Off, a loop variable typed as _760_029Row
        ''' needs no explicit cast. Adding or removing rows inside such a loop makes the enumerator
        ''' throw InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The DataTable machinery calls this whenever it materialises a row, so it is the single
        ''' point that makes rows typed. The builder ties the new row to this table, and the row
        ''' constructor relies on that when it casts Me.Table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
            Return New _760_029Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use, for example when it allocates row arrays. It must
        ''' name the same type that NewRowFromBuilder creates, or typed arrays and casts of rows
        ''' would not line up.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_029Row)
        End Function

        ''' <summary>
        ''' Rows.Find needs the table's PrimaryKey to be three columns matching these arguments in
        ''' this order. With no primary key it throws MissingPrimaryKeyException, and with a key of
        ''' another length it throws ArgumentException. When no row matches, Find returns Nothing
        ''' and the CType passes Nothing through, so callers must test the result. For example,
        ''' FindByKey(a, b, c) returns the row whose key columns equal a, b and c, and swapping the
        ''' first two arguments searches a different key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_029Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_029Row)
        End Function

    End Class

    '************************************************************************************************
    '*** _760_029 ***********************************************************************************
    '************************************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' Friend limits direct construction to the assembly, so outside code obtains rows only
        ''' through the table's NewRow path, which supplies the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cast once and kept, because every field property reads bridator
            ' column through it. A builder-made row always belongs to the table that built it, so
            ' the cast holds for the row's lifetime.
            dt760_029 = CType(Me.Table, _760_029DataTable)
        End Sub


        ''' <summary>
        ''' Each field property indexes the row with the table's cached DataColumn and passes the
        ''' column name alongside it. Conversion and null handling therefore come from
        ''' GetFieldString and SetField in DataRowBase, not from the raw DataRow indexer.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_029.FLAGColumn), dt760_029.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_029.FLAGColumn), Value, dt760_029.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_029.DatVarColumn), dt760_029.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_029.DatVarColumn), Value, dt760_029.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_029.OraVarColumn), dt760_029.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_029.OraVarColumn), Value, dt760_029.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_029.FlagEditColumn), dt760_029.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_029.FlagEditColumn), Value, dt760_029.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are the first two values FindByKey searches on. Editing
        ''' either through its setter changes the key under which the row can be found.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_029.ChiavePadreColumn), dt760_029.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_029.ChiavePadreColumn), Value, dt760_029.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_029.ChiaveCustomColumn), dt760_029.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_029.ChiaveCustomColumn), Value, dt760_029.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter does no range check. A Calc_N value outside those the setter accepts, if it
        ''' reaches the cell by another path such as loading or a direct indexer write, is returned
        ''' unchanged.
        ''' </summary>
        Public Property Calc_N() As Short
            Get
                Return GetFieldShort(Me(dt760_029.Calc_NColumn), dt760_029.Calc_NColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim val As String = Value.ToString
                ' Contains here is a substring test on the text "0|2|1", not a split list, and for
                ' a Short it matches only 0, 1 and 2, since no number's text contains a bar. For
                ' example, 3 gives "3", which is not found, so it is rejected. 21 gives "21",
                ' which is also not a substring, so it is rejected. 2 gives "2", which is found,
                ' so it is stored.
                If Not ("0|2|1").Contains(val) Then
                    ' A value outside the list raises no exception. A modal message box names the
                    ' value and the setter returns early, so the cell keeps bridator earlier value and
                    ' the caller is not told that nothing was stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_N della tabella 760_029", val))
                    Return
                End If
                SetField(Me(dt760_029.Calc_NColumn), Value, dt760_029.Calc_NColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Unlike Calc_N, TipoIns stores any Short value passed to the setter without a
        ''' permitted-values check or a message box.
        ''' </summary>
        Public Property TipoIns() As Short
            Get
                Return GetFieldShort(Me(dt760_029.TipoInsColumn), dt760_029.TipoInsColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_029.TipoInsColumn), Value, dt760_029.TipoInsColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each Long column here is exposed as a pair. This read-write property sits beside a
        ''' read-only overload of the same name that takes bolNegative and reads the same column
        ''' through the GetFieldlong overload receiving that flag.
        ''' </summary>
        Public Property N1DaRF66() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRF66Column), dt760_029.N1DaRF66Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N1DaRF66Column), Value, dt760_029.N1DaRF66Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N1DaRF66 without an argument resolves to the read-write property, and N1DaRF66(True) or
        ''' N1DaRF66(False) resolves to this one. The only difference in the call is the extra
        ''' bolNegative passed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N1DaRF66(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRF66Column), dt760_029.N1DaRF66Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRF() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRFColumn), dt760_029.N1DaRFColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N1DaRFColumn), Value, dt760_029.N1DaRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRFColumn), dt760_029.N1DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the other N1DaR pairs, both members reach the same N1DaRF73Column, so the two forms
        ''' always read one cell, and writes go only through the parameterless form.
        ''' </summary>
        Public Property N1DaRF73() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRF73Column), dt760_029.N1DaRF73Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N1DaRF73Column), Value, dt760_029.N1DaRF73Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRF73(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRF73Column), dt760_029.N1DaRF73Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRJ() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRJColumn), dt760_029.N1DaRJColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N1DaRJColumn), Value, dt760_029.N1DaRJColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRJ(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRJColumn), dt760_029.N1DaRJColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N1DaRS follows the same pair pattern, and its setter stores any Long without a range
        ''' check, as every Long setter in this class does.
        ''' </summary>
        Public Property N1DaRS() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRSColumn), dt760_029.N1DaRSColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N1DaRSColumn), Value, dt760_029.N1DaRSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRSColumn), dt760_029.N1DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N1DaRH7c2 is declared before N1DaRH7c1. Declaration order has no effect on behaviour,
        ''' because each property reaches its column by reference, not by position.
        ''' </summary>
        Public Property N1DaRH7c2() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRH7c2Column), dt760_029.N1DaRH7c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N1DaRH7c2Column), Value, dt760_029.N1DaRH7c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRH7c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRH7c2Column), dt760_029.N1DaRH7c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1DaRH7c1() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRH7c1Column), dt760_029.N1DaRH7c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N1DaRH7c1Column), Value, dt760_029.N1DaRH7c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRH7c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRH7c1Column), dt760_029.N1DaRH7c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Because the bolNegative overload is read-only, an assignment written with an argument,
        ''' such as N1DaRH8(True) = x, does not compile. Values are written only through this
        ''' parameterless property.
        ''' </summary>
        Public Property N1DaRH8() As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRH8Column), dt760_029.N1DaRH8Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_029.N1DaRH8Column), Value, dt760_029.N1DaRH8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1DaRH8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.N1DaRH8Column), dt760_029.N1DaRH8Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
