' Defines a typed data table and its row class on top of the framework's DataTable and DataRow
' bases. The table exposes each column as a read-only DataColumn accessor and returns rows already
' cast to _760_178Row. It creates every row through NewRowFromBuilder, so rows it builds come out
' as that type. Each row keeps a reference to the table it was built for, reads and writes fields
' by indexing itself with that table's column objects, and passes each value to the base GetField
' and SetField helpers together with the column name. A row is made with New_760_178Row, is part
' of the table only after Add_760_178Row, and can be looked up with FindByKey on a key of three
' strings and two integers.
Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_178DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each accessor returns the column object held by this table instance. A row can be
        ''' indexed only with columns of bridator own table, so a column taken from a clone or another
        ''' instance throws ArgumentException instead of reading a value.
        ''' </summary>
        Public ReadOnly Property S422Column() As DataColumn
            Get
                ' Returns the stored column object rather than looking one up by name, so it can
                ' be kept and reused with this table's rows. DataTable.Select and a DataView
                ' RowFilter take strings instead, so pass S422Column.ColumnName to them.
                Return Me.dcS422
            End Get
        End Property
        Public ReadOnly Property S430Column() As DataColumn
            Get
                Return Me.dcS430
            End Get
        End Property
        Public ReadOnly Property Filler13Column() As DataColumn
            Get
                ' Like every accessor here, this returns the field as it stands. If that field is
                ' still Nothing, indexing a row with the result throws ArgumentNullException
                ' instead of reading a value.
                Return Me.dcFiller13
            End Get
        End Property
        Public ReadOnly Property Filler14Column() As DataColumn
            Get
                Return Me.dcFiller14
            End Get
        End Property
        Public ReadOnly Property S460CodTribColumn() As DataColumn
            Get
                ' S460CodTrib, S460Anno and S460Importo make one group of three, and S461 below
                ' repeats the same three names. Code that handles both groups must use the
                ' matching S461 accessor for each column. Taking the wrong one still returns a
                ' valid column of this table, so the mix-up raises no error.
                Return Me.dcS460CodTrib
            End Get
        End Property
        Public ReadOnly Property S460AnnoColumn() As DataColumn
            Get
                Return Me.dcS460Anno
            End Get
        End Property
        Public ReadOnly Property S460ImportoColumn() As DataColumn
            Get
                Return Me.dcS460Importo
            End Get
        End Property
        Public ReadOnly Property S461CodTribColumn() As DataColumn
            Get
                Return Me.dcS461CodTrib
            End Get
        End Property
        Public ReadOnly Property S461AnnoColumn() As DataColumn
            Get
                Return Me.dcS461Anno
            End Get
        End Property
        Public ReadOnly Property S461ImportoColumn() As DataColumn
            Get
                Return Me.dcS461Importo
            End Get
        End Property
        Public ReadOnly Property S462Column() As DataColumn
            Get
                Return Me.dcS462
            End Get
        End Property
        Public ReadOnly Property S470Column() As DataColumn
            Get
                Return Me.dcS470
            End Get
        End Property
        Public ReadOnly Property Filler15Column() As DataColumn
            Get
                Return Me.dcFiller15
            End Get
        End Property
        Public ReadOnly Property Filler16Column() As DataColumn
            Get
                Return Me.dcFiller16
            End Get
        End Property
        Public ReadOnly Property Filler17Column() As DataColumn
            Get
                Return Me.dcFiller17
            End Get
        End Property
        Public ReadOnly Property S490Column() As DataColumn
            Get
                Return Me.dcS490
            End Get
        End Property
        Public ReadOnly Property Filler18Column() As DataColumn
            Get
                Return Me.dcFiller18
            End Get
        End Property
        Public ReadOnly Property Filler19Column() As DataColumn
            Get
                Return Me.dcFiller19
            End Get
        End Property
        Public ReadOnly Property S83ADedAceResPrecDicColumn() As DataColumn
            Get
                ' A field for this column can be read as row(S83ADedAceResPrecDicColumn), the same
                ' indexer the row properties use. The result is typed Object and can be
                ' DBNull.Value, so convert or test it before doing arithmetic on it.
                Return Me.dcS83ADedAceResPrecDic
            End Get
        End Property
        Public ReadOnly Property S83ADedAceRicevutoColumn() As DataColumn
            Get
                Return Me.dcS83ADedAceRicevuto
            End Get
        End Property
        Public ReadOnly Property S83ADedAceAttribuitoColumn() As DataColumn
            Get
                Return Me.dcS83ADedAceAttribuito
            End Get
        End Property
        Public ReadOnly Property S83ADedAceCompensatoColumn() As DataColumn
            Get
                Return Me.dcS83ADedAceCompensato
            End Get
        End Property
        Public ReadOnly Property S83ADedAceCedutoColumn() As DataColumn
            Get
                Return Me.dcS83ADedAceCeduto
            End Get
        End Property
        Public ReadOnly Property S83ADedAceRimborsoColumn() As DataColumn
            Get
                Return Me.dcS83ADedAceRimborso
            End Get
        End Property
        Public ReadOnly Property S83ADedAceImpBenColumn() As DataColumn
            Get
                Return Me.dcS83ADedAceImpBen
            End Get
        End Property
        Public ReadOnly Property S83ADedAceResiduoColumn() As DataColumn
            Get
                Return Me.dcS83ADedAceResiduo
            End Get
        End Property
        Public ReadOnly Property S83ADedAceRiversatoColumn() As DataColumn
            Get
                Return Me.dcS83ADedAceRiversato
            End Get
        End Property
        Public ReadOnly Property S401ObbiettivoColumn() As DataColumn
            Get
                Return Me.dcS401Obbiettivo
            End Get
        End Property
        Public ReadOnly Property S401Ass_ImprUnicaColumn() As DataColumn
            Get
                Return Me.dcS401Ass_ImprUnica
            End Get
        End Property
        Public ReadOnly Property S521TipoColumn() As DataColumn
            Get
                Return Me.dcS521Tipo
            End Get
        End Property
        Public ReadOnly Property S521TotaleSpesaColumn() As DataColumn
            Get
                Return Me.dcS521TotaleSpesa
            End Get
        End Property
        Public ReadOnly Property S521SpesaSostColumn() As DataColumn
            Get
                Return Me.dcS521SpesaSost
            End Get
        End Property
        Public ReadOnly Property S521DetrazioneColumn() As DataColumn
            Get
                Return Me.dcS521Detrazione
            End Get
        End Property
        Public ReadOnly Property S521ImpRataColumn() As DataColumn
            Get
                Return Me.dcS521ImpRata
            End Get
        End Property
        Public ReadOnly Property S522TipoColumn() As DataColumn
            Get
                Return Me.dcS522Tipo
            End Get
        End Property
        Public ReadOnly Property S522TotaleSpesaColumn() As DataColumn
            Get
                Return Me.dcS522TotaleSpesa
            End Get
        End Property
        Public ReadOnly Property S522SpesaSostColumn() As DataColumn
            Get
                Return Me.dcS522SpesaSost
            End Get
        End Property
        Public ReadOnly Property S522DetrazioneColumn() As DataColumn
            Get
                Return Me.dcS522Detrazione
            End Get
        End Property
        Public ReadOnly Property S522ImpRataColumn() As DataColumn
            Get
                Return Me.dcS522ImpRata
            End Get
        End Property
        Public ReadOnly Property S523TotaleDetrColumn() As DataColumn
            Get
                Return Me.dcS523TotaleDetr
            End Get
        End Property
        Public ReadOnly Property S530BeniColumn() As DataColumn
            Get
                ' S530, S531 and S532 each have the same seven accessors, from Beni through
                ' Comma10b. No array or index links the three groups, so a loop over them has to
                ' pick each column by its own accessor.
                Return Me.dcS530Beni
            End Get
        End Property
        Public ReadOnly Property S530PersonaleColumn() As DataColumn
            Get
                Return Me.dcS530Personale
            End Get
        End Property
        Public ReadOnly Property S530AmmortamentiColumn() As DataColumn
            Get
                Return Me.dcS530Ammortamenti
            End Get
        End Property
        Public ReadOnly Property S530AltriCostiColumn() As DataColumn
            Get
                Return Me.dcS530AltriCosti
            End Get
        End Property
        Public ReadOnly Property S530CostiExtraColumn() As DataColumn
            Get
                Return Me.dcS530CostiExtra
            End Get
        End Property
        Public ReadOnly Property S530CodFisFornColumn() As DataColumn
            Get
                Return Me.dcS530CodFisForn
            End Get
        End Property
        Public ReadOnly Property S530Comma10bColumn() As DataColumn
            Get
                Return Me.dcS530Comma10b
            End Get
        End Property
        Public ReadOnly Property S531BeniColumn() As DataColumn
            Get
                Return Me.dcS531Beni
            End Get
        End Property
        Public ReadOnly Property S531PersonaleColumn() As DataColumn
            Get
                Return Me.dcS531Personale
            End Get
        End Property
        Public ReadOnly Property S531AmmortamentiColumn() As DataColumn
            Get
                Return Me.dcS531Ammortamenti
            End Get
        End Property
        Public ReadOnly Property S531AltriCostiColumn() As DataColumn
            Get
                Return Me.dcS531AltriCosti
            End Get
        End Property
        Public ReadOnly Property S531CostiExtraColumn() As DataColumn
            Get
                Return Me.dcS531CostiExtra
            End Get
        End Property
        Public ReadOnly Property S531CodFisFornColumn() As DataColumn
            Get
                Return Me.dcS531CodFisForn
            End Get
        End Property
        Public ReadOnly Property S531Comma10bColumn() As DataColumn
            Get
                Return Me.dcS531Comma10b
            End Get
        End Property
        Public ReadOnly Property S532BeniColumn() As DataColumn
            Get
                Return Me.dcS532Beni
            End Get
        End Property
        Public ReadOnly Property S532PersonaleColumn() As DataColumn
            Get
                Return Me.dcS532Personale
            End Get
        End Property
        Public ReadOnly Property S532AmmortamentiColumn() As DataColumn
            Get
                Return Me.dcS532Ammortamenti
            End Get
        End Property
        Public ReadOnly Property S532AltriCostiColumn() As DataColumn
            Get
                Return Me.dcS532AltriCosti
            End Get
        End Property
        Public ReadOnly Property S532CostiExtraColumn() As DataColumn
            Get
                Return Me.dcS532CostiExtra
            End Get
        End Property
        Public ReadOnly Property S532CodFisFornColumn() As DataColumn
            Get
                Return Me.dcS532CodFisForn
            End Get
        End Property
        Public ReadOnly Property S532Comma10bColumn() As DataColumn
            Get
                Return Me.dcS532Comma10b
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                ' Sys_Identity is the only one of the three Sys_ columns that FindByKey does not
                ' take. Sys_ProcessId and Sys_UserNumber are its fourth and fifth arguments.
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                ' Goes with FindByKey's fourth argument, an Integer. Rows.Find compares every key
                ' value, so a row whose value here differs from the one passed is not returned.
                Return Me.dcSys_ProcessId
            End Get
        End Property
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                ' Goes with FindByKey's fifth and last argument.
                Return Me.dcSys_UserNumber
            End Get
        End Property
        Public ReadOnly Property S9MisuraLimColumn() As DataColumn
            Get
                Return Me.dcS9MisuraLim
            End Get
        End Property
        Public ReadOnly Property S9MisuraPienaColumn() As DataColumn
            Get
                Return Me.dcS9MisuraPiena
            End Get
        End Property
        Public ReadOnly Property S84Tuir84Column() As DataColumn
            Get
                Return Me.dcS84Tuir84
            End Get
        End Property
        Public ReadOnly Property S84RecACEInnColumn() As DataColumn
            Get
                Return Me.dcS84RecACEInn
            End Get
        End Property
        Public ReadOnly Property S84CodFis_c9Column() As DataColumn
            Get
                Return Me.dcS84CodFis_c9
            End Get
        End Property
        Public ReadOnly Property S85Tuir85Column() As DataColumn
            Get
                Return Me.dcS85Tuir85
            End Get
        End Property
        Public ReadOnly Property S85AceInnoColumn() As DataColumn
            Get
                Return Me.dcS85AceInno
            End Get
        End Property
        Public ReadOnly Property S254c3Column() As DataColumn
            Get
                Return Me.dcS254c3
            End Get
        End Property
        Public ReadOnly Property S254c4Column() As DataColumn
            Get
                Return Me.dcS254c4
            End Get
        End Property
        Public ReadOnly Property S254c5Column() As DataColumn
            Get
                Return Me.dcS254c5
            End Get
        End Property
        Public ReadOnly Property S255c1Column() As DataColumn
            Get
                ' The numbered suffixes differ between groups. S254 starts at c3, S255 runs from
                ' c1 to c6, and S256 runs from c1 to c5. Code that walks these columns by suffix
                ' must not assume the same count or starting point in each group.
                Return Me.dcS255c1
            End Get
        End Property
        Public ReadOnly Property S255c2Column() As DataColumn
            Get
                Return Me.dcS255c2
            End Get
        End Property
        Public ReadOnly Property S255c3Column() As DataColumn
            Get
                Return Me.dcS255c3
            End Get
        End Property
        Public ReadOnly Property S255c4Column() As DataColumn
            Get
                Return Me.dcS255c4
            End Get
        End Property
        Public ReadOnly Property S255c5Column() As DataColumn
            Get
                Return Me.dcS255c5
            End Get
        End Property
        Public ReadOnly Property S255c6Column() As DataColumn
            Get
                Return Me.dcS255c6
            End Get
        End Property
        Public ReadOnly Property S256c1Column() As DataColumn
            Get
                Return Me.dcS256c1
            End Get
        End Property
        Public ReadOnly Property S256c2Column() As DataColumn
            Get
                Return Me.dcS256c2
            End Get
        End Property
        Public ReadOnly Property S256c3Column() As DataColumn
            Get
                Return Me.dcS256c3
            End Get
        End Property
        Public ReadOnly Property S256c4Column() As DataColumn
            Get
                Return Me.dcS256c4
            End Get
        End Property
        Public ReadOnly Property S256c5Column() As DataColumn
            Get
                Return Me.dcS256c5
            End Get
        End Property
        Public ReadOnly Property S420AliquotaColumn() As DataColumn
            Get
                Return Me.dcS420Aliquota
            End Get
        End Property
        Public ReadOnly Property S421AliquotaColumn() As DataColumn
            Get
                Return Me.dcS421Aliquota
            End Get
        End Property
        Public ReadOnly Property S470ResColumn() As DataColumn
            Get
                Return Me.dcS470Res
            End Get
        End Property
        Public ReadOnly Property S480Column() As DataColumn
            Get
                Return Me.dcS480
            End Get
        End Property
        Public ReadOnly Property S491CodZESColumn() As DataColumn
            Get
                ' S491 and S492 each have CodZES, NumPerImp and Reddito. S493 has Totale and
                ' Reddito instead, so it cannot be handled as a third copy of the same set.
                Return Me.dcS491CodZES
            End Get
        End Property
        Public ReadOnly Property S491NumPerImpColumn() As DataColumn
            Get
                Return Me.dcS491NumPerImp
            End Get
        End Property
        Public ReadOnly Property S491RedditoColumn() As DataColumn
            Get
                Return Me.dcS491Reddito
            End Get
        End Property
        Public ReadOnly Property S492CodZESColumn() As DataColumn
            Get
                Return Me.dcS492CodZES
            End Get
        End Property
        Public ReadOnly Property S492NumPerImpColumn() As DataColumn
            Get
                Return Me.dcS492NumPerImp
            End Get
        End Property
        Public ReadOnly Property S492RedditoColumn() As DataColumn
            Get
                Return Me.dcS492Reddito
            End Get
        End Property
        Public ReadOnly Property S493TotaleColumn() As DataColumn
            Get
                Return Me.dcS493Totale
            End Get
        End Property
        Public ReadOnly Property S493RedditoColumn() As DataColumn
            Get
                Return Me.dcS493Reddito
            End Get
        End Property
        Public ReadOnly Property S509AliquotaColumn() As DataColumn
            Get
                Return Me.dcS509Aliquota
            End Get
        End Property
        Public ReadOnly Property S510AliquotaColumn() As DataColumn
            Get
                Return Me.dcS510Aliquota
            End Get
        End Property
        Public ReadOnly Property S511AliquotaColumn() As DataColumn
            Get
                Return Me.dcS511Aliquota
            End Get
        End Property
        Public ReadOnly Property S512AliquotaColumn() As DataColumn
            Get
                Return Me.dcS512Aliquota
            End Get
        End Property
        Public ReadOnly Property S470c3Column() As DataColumn
            Get
                Return Me.dcS470c3
            End Get
        End Property
        Public ReadOnly Property S521AnnoColumn() As DataColumn
            Get
                ' The order of accessors in this class does not set the order of columns in the
                ' table. S521Anno belongs with the S521 columns further up, and Columns.IndexOf
                ' gives its real position.
                Return Me.dcS521Anno
            End Get
        End Property
        Public ReadOnly Property S521NumRataColumn() As DataColumn
            Get
                Return Me.dcS521NumRata
            End Get
        End Property
        Public ReadOnly Property S522AnnoColumn() As DataColumn
            Get
                Return Me.dcS522Anno
            End Get
        End Property
        Public ReadOnly Property S522NumRataColumn() As DataColumn
            Get
                Return Me.dcS522NumRata
            End Get
        End Property
        Public ReadOnly Property S1Art119Column() As DataColumn
            Get
                Return Me.dcS1Art119
            End Get
        End Property
        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted until AcceptChanges runs. Item can return
        ''' such a row, and reading bridator current fields throws DeletedRowInaccessibleException.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_178Row
            Get
                ' The index is a zero-based position in Rows, not a key. With Count at 3, Item(0)
                ' to Item(2) return rows and Item(3) throws IndexOutOfRangeException. The cast
                ' succeeds for rows this table created, because NewRowFromBuilder builds each of
                ' them as a _760_178Row.
                Return CType(Me.Rows(index), _760_178Row)
            End Get
        End Property
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema but no rows. The CType cast throws
            ' InvalidCastException if the base call hands back a table of any other type.
            Dim cln As _760_178DataTable = CType(MyBase.Clone, _760_178DataTable)

            ' InitVars runs on the copy, not on this instance, before the copy is returned, so the
            ' caller gets a table that is already prepared. Leaving this out would hand back a
            ' clone whose column fields were never set up for it.
            cln.InitVars()

            Return cln
        End Function
        Public Function New_760_178Row() As _760_178Row
            ' NewRow builds the row through NewRowFromBuilder and gives it the column defaults.
            ' The row is Detached: Count does not include it and FindByKey cannot find it until
            ' Add_760_178Row puts it in Rows.
            Return CType(Me.NewRow, _760_178Row)
        End Function
        Public Sub Remove_760_178Row(ByVal row As _760_178Row)
            ' Rows.Remove takes the row out at once instead of marking it Deleted. It acts like
            ' Delete followed by AcceptChanges on that row, so no Deleted row is left behind to
            ' record the removal.
            Me.Rows.Remove(row)
        End Sub
        Public Sub Add_760_178Row(ByVal row As _760_178Row)
            ' The row must come from this table's New_760_178Row; a row that belongs to another
            ' table throws ArgumentException. If the table has a primary or unique key, a row that
            ' repeats an existing key throws ConstraintException and is not added.
            Me.Rows.Add(row)
        End Sub
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so For Each sees the same rows as Item, including rows marked
            ' Deleted. Each item comes out typed as Object, and a loop variable declared As
            ' _760_178Row casts it. Adding or removing rows inside the loop throws
            ' InvalidOperationException.
            Return Me.Rows.GetEnumerator
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this whenever it needs a new row, for NewRow as well as for loading.
            ' That is why rows of this table can be cast to _760_178Row, and the builder must be
            ' passed on unchanged.
            Return New _760_178Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row class this table builds. It must name the same
            ' class that NewRowFromBuilder returns.
            Return GetType(_760_178Row)
        End Function
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_178Row
            ' The five values are packed into an object array in this order and matched against
            ' the table's primary key columns in their key order. For example, FindByKey("A", "B",
            ' "C", 3, 7) looks for a row with those three strings and the integers 3 and 7. A miss
            ' returns Nothing. A table with no primary key throws MissingPrimaryKeyException, and
            ' a key with a different number of columns throws ArgumentException.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_178Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_178Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The row class is marked DebuggerStepThrough, so when debugging, a step into one of these
        ''' property calls steps over it and stays with the caller. Rows are only built through the
        ''' table's NewRowFromBuilder, which supplies the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is only available once the base constructor has run, so the cache is filled
            ' after MyBase.New. Every accessor below reads its column through this reference,
            ' which ties the row to the columns of the table that built it.
            Me.dt760_178 = CType(Me.Table, _760_178DataTable)
        End Sub

        ''' <summary>
        ''' Every field goes through the base GetField and SetField helpers. The column object picks
        ''' the value, and bridator ColumnName is passed along with it. Reading a row that is in the
        ''' Deleted state throws before those helpers run.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Me(column) returns the default version of the value: the proposed value during
                ' BeginEdit and the current value otherwise. A getter called between BeginEdit and
                ' EndEdit therefore sees the pending edit. The column name is passed alongside the
                ' raw value, which may be DBNull.Value.
                Return Me.GetFieldString(Me(dt760_178.FLAGColumn), dt760_178.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter passes SetField the column's present value, the new value and the
                ' column name. Nothing here assigns to the row, so the write happens inside
                ' SetField, or through Visual Basic's copy-back of the indexer argument if
                ' SetField's first parameter is ByRef.
                Me.SetField(Me(dt760_178.FLAGColumn), value, dt760_178.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                ' ChiavePadre is the first value FindByKey passes to Rows.Find, followed by
                ' ChiaveCustom and ChiaveMov. Reading it goes through the same GetFieldString path
                ' as any other string field.
                Return Me.GetFieldString(Me(dt760_178.ChiavePadreColumn), dt760_178.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' If this column is part of the primary key, changing it on a row that is already
                ' in the table changes which FindByKey call finds that row. A value that
                ' duplicates another row's key throws ConstraintException.
                Me.SetField(Me(dt760_178.ChiavePadreColumn), value, dt760_178.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_178.ChiaveCustomColumn), dt760_178.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_178.ChiaveCustomColumn), value, dt760_178.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(dt760_178.ChiaveMovColumn), dt760_178.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Together with ChiavePadre and ChiaveCustom, ChiaveMov makes up the three string
                ' parts of the FindByKey lookup. The same ConstraintException rule applies when a
                ' change here makes two rows' keys the same.
                Me.SetField(Me(dt760_178.ChiaveMovColumn), value, dt760_178.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property S1_Quadro() As String
            Get
                Return Me.GetFieldString(Me(dt760_178.S1_QuadroColumn), dt760_178.S1_QuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_178.S1_QuadroColumn), value, dt760_178.S1_QuadroColumn.ColumnName)
            End Set
        End Property
        Public Property S2PerdNoLim() As Long
            Get
                ' The parameterless getter always passes False as the third argument to
                ' GetFieldlong. The read-only overload below lets the caller choose that value.
                Return Me.GetFieldlong(Me(dt760_178.S2PerdNoLimColumn), dt760_178.S2PerdNoLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_178.S2PerdNoLimColumn), value, dt760_178.S2PerdNoLimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic tells this overload from the property above by bridator argument, so
        ''' row.S2PerdNoLim(True) calls this one. It has no setter; writes must go through the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property S2PerdNoLim(ByVal bolNegative As Boolean) As Long
            Get
                ' Passes the caller's flag straight through, so row.S2PerdNoLim(False) returns the
                ' same as row.S2PerdNoLim.
                Return Me.GetFieldlong(Me(dt760_178.S2PerdNoLimColumn), dt760_178.S2PerdNoLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S10PresPer() As Long
            Get
                ' Follows the same pattern as S2PerdNoLim: a read-write form fixed to False, then
                ' a read-only form that takes the flag.
                Return Me.GetFieldlong(Me(dt760_178.S10PresPerColumn), dt760_178.S10PresPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_178.S10PresPerColumn), value, dt760_178.S10PresPerColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S10PresPer(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the flag differs from the getter above; both read the same column through
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_178.S10PresPerColumn), dt760_178.S10PresPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S10Lim() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S10LimColumn), dt760_178.S10LimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_178.S10LimColumn), value, dt760_178.S10LimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S10Lim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S10LimColumn), dt760_178.S10LimColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S11PresPer() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S11PresPerColumn), dt760_178.S11PresPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_178.S11PresPerColumn), value, dt760_178.S11PresPerColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S11PresPer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S11PresPerColumn), dt760_178.S11PresPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S11Piena() As Long
            Get
                ' The setter passes a Long to SetField, the same type every Long property in this
                ' class uses.
                Return Me.GetFieldlong(Me(dt760_178.S11PienaColumn), dt760_178.S11PienaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_178.S11PienaColumn), value, dt760_178.S11PienaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S11Piena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S11PienaColumn), dt760_178.S11PienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S12BarA() As String
            Get
                ' The string fields have no bolNegative overload; in this class only the Long
                ' fields take that extra argument.
                Return Me.GetFieldString(Me(dt760_178.S12BarAColumn), dt760_178.S12BarAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_178.S12BarAColumn), value, dt760_178.S12BarAColumn.ColumnName)
            End Set
        End Property
        Public Property S12BarB() As String
            Get
                Return Me.GetFieldString(Me(dt760_178.S12BarBColumn), dt760_178.S12BarBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_178.S12BarBColumn), value, dt760_178.S12BarBColumn.ColumnName)
            End Set
        End Property
        Public Property S12BarC() As String
            Get
                Return Me.GetFieldString(Me(dt760_178.S12BarCColumn), dt760_178.S12BarCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_178.S12BarCColumn), value, dt760_178.S12BarCColumn.ColumnName)
            End Set
        End Property
        Public Property S12Doc() As String
            Get
                ' Like the other string fields, this reads through GetFieldString with the column
                ' name. Any handling of DBNull or empty text is left to that helper.
                Return Me.GetFieldString(Me(dt760_178.S12DocColumn), dt760_178.S12DocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_178.S12DocColumn), value, dt760_178.S12DocColumn.ColumnName)
            End Set
        End Property
    End Class

  End Class
