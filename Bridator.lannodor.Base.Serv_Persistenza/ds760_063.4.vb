' Exposes the columns of a table row as typed properties: 64-bit amounts and 16-bit counters or
' codes. Each getter reads the cell through the row's indexer, using the column object held on
' dt760_063. It passes the raw value and the column name to a base helper that converts it to the
' property type. Each setter sends the new value the same way to SetField. Long columns come in
' pairs: a read-write property that always passes False as the extra flag, and a read-only
' overload that lets the caller choose it. Only S83Conservazione checks its input before writing.
Partial Public Class ds760_063
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_063Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This parameterless form passes False as the third argument to GetFieldlong. Use the
        ''' DonazOsp(bolNegative) overload when a caller needs the other setting. The setter has no
        ''' range check, so any Int64 reaches SetField.
        ''' </summary>
        Public Property DonazOsp() As Int64
            Get
                ' Me(column) is the DataRow indexer that takes a DataColumn. The raw Object for
                ' this row's cell is handed over as it is, and the conversion to Int64 happens
                ' inside GetFieldlong.
                Return GetFieldlong(Me(dt760_063.DonazOspColumn), dt760_063.DonazOspColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Every setter in this class writes through SetField instead of assigning
                ' Me(column) directly, so all writes for the row go through one base routine.
                SetField(Me(dt760_063.DonazOspColumn), Value, dt760_063.DonazOspColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as DonazOsp(). The only difference is that bolNegative is
        ''' forwarded to GetFieldlong instead of a fixed False. Being ReadOnly, it has no setter, so
        ''' writes always go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property DonazOsp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DonazOspColumn), dt760_063.DonazOspColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 columns are read with GetFieldShort, which takes no flag, so there is no
        ''' bolNegative overload here. A caller's conversion to Int16 that overflows, for example
        ''' from 40000, throws before the setter is entered.
        ''' </summary>
        Public Property NumModAbruzzo() As Int16
            Get
                Return GetFieldShort(Me(dt760_063.NumModAbruzzoColumn), dt760_063.NumModAbruzzoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_063.NumModAbruzzoColumn), Value, dt760_063.NumModAbruzzoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The S67 columns follow the same pattern as DonazOsp: a read-write Int64 property with
        ''' the flag fixed at False, plus a read-only overload.
        ''' </summary>
        Public Property S67DiCui() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S67DiCuiColumn), dt760_063.S67DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.S67DiCuiColumn), Value, dt760_063.S67DiCuiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False here returns exactly what S67DiCui() returns; passing True changes only
        ''' the flag handed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S67DiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S67DiCuiColumn), dt760_063.S67DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter writes unchecked. Nothing here relates S67TotCre to S67DiCui or S67QuoAnn, so
        ''' any consistency between them must be kept by the callers.
        ''' </summary>
        Public Property S67TotCre() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S67TotCreColumn), dt760_063.S67TotCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.S67TotCreColumn), Value, dt760_063.S67TotCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S67TotCre(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S67TotCreColumn), dt760_063.S67TotCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S67QuoAnn() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S67QuoAnnColumn), dt760_063.S67QuoAnnColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.S67QuoAnnColumn), Value, dt760_063.S67QuoAnnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S67QuoAnn(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.S67QuoAnnColumn), dt760_063.S67QuoAnnColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another Int16 column with the same read and write path as NumModAbruzzo and no check on
        ''' the value.
        ''' </summary>
        Public Property NumModEstremi() As Int16
            Get
                Return GetFieldShort(Me(dt760_063.NumModEstremiColumn), dt760_063.NumModEstremiColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_063.NumModEstremiColumn), Value, dt760_063.NumModEstremiColumn.ColumnName)
            End Set
        End Property

        Public Property NumModRAI() As Int16
            Get
                Return GetFieldShort(Me(dt760_063.NumModRAIColumn), dt760_063.NumModRAIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_063.NumModRAIColumn), Value, dt760_063.NumModRAIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts only 0, 1 or 2. The test searches for the value's text inside
        ''' "0|1|2", and this still rejects everything else: an Int16 prints as digits with an
        ''' optional leading minus and never contains the separator. For example, 12 gives "12" and
        ''' -1 gives "-1", and neither appears in the string. Keep this list in step with the combo
        ''' bound to the column if bridator choices change.
        ''' </summary>
        Public Property S83Conservazione() As Int16
            Get
                ' The getter applies no 0 to 2 check. A value that reached the cell another way,
                ' for example through the row indexer or while the table is filled, is returned as
                ' stored even if it is outside the allowed set.
                Return GetFieldShort(Me(dt760_063.S83ConservazioneColumn), dt760_063.S83ConservazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                'Aggiunto il controllo su eventuali valori che non rientrano nel combo
                'associato alla colonna che sono ri possibili
                If Not "0|1|2".Contains(Value.ToString()) Then
                    ' MsgBox shows a modal box, and the setter waits until the user closes it. The
                    ' caller gets no exception or flag saying the write was refused, so code that
                    ' must know has to read the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S83Conservazione della tabella 760_063", Value.ToString()))
                    ' Leaving here skips SetField, so the column keeps the value it held before.
                    ' An assignment such as row.S83Conservazione = 5 shows the message and the row
                    ' still holds bridator old value, for example 1.
                    Exit Property
                End If
                ' Reached only for 0, 1 or 2, after the check above has passed.
                SetField(Me(dt760_063.S83ConservazioneColumn), Value, dt760_063.S83ConservazioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The DedAce columns from here down follow the paired pattern. Each setter stores the
        ''' value as given, with no sign or range checks.
        ''' </summary>
        Public Property DedAceResPrecDich() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceResPrecDichColumn), dt760_063.DedAceResPrecDichColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.DedAceResPrecDichColumn), Value, dt760_063.DedAceResPrecDichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedAceResPrecDich(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceResPrecDichColumn), dt760_063.DedAceResPrecDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DedAceRicevuto() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceRicevutoColumn), dt760_063.DedAceRicevutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.DedAceRicevutoColumn), Value, dt760_063.DedAceRicevutoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedAceRicevuto(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceRicevutoColumn), dt760_063.DedAceRicevutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DedAceAttribuito() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceAttribuitoColumn), dt760_063.DedAceAttribuitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.DedAceAttribuitoColumn), Value, dt760_063.DedAceAttribuitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedAceAttribuito(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceAttribuitoColumn), dt760_063.DedAceAttribuitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DedAceCompensato(bolNegative) below reads the same cell; only the flag passed to
        ''' GetFieldlong changes.
        ''' </summary>
        Public Property DedAceCompensato() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceCompensatoColumn), dt760_063.DedAceCompensatoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.DedAceCompensatoColumn), Value, dt760_063.DedAceCompensatoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedAceCompensato(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceCompensatoColumn), dt760_063.DedAceCompensatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DedAceCeduto() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceCedutoColumn), dt760_063.DedAceCedutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.DedAceCedutoColumn), Value, dt760_063.DedAceCedutoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedAceCeduto(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceCedutoColumn), dt760_063.DedAceCedutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Setting DedAceRimborso does not update DedAceResiduo or any other column. Each property
        ''' in this class touches only its own cell.
        ''' </summary>
        Public Property DedAceRimborso() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceRimborsoColumn), dt760_063.DedAceRimborsoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.DedAceRimborsoColumn), Value, dt760_063.DedAceRimborsoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedAceRimborso(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceRimborsoColumn), dt760_063.DedAceRimborsoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DedAceImpBen() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceImpBenColumn), dt760_063.DedAceImpBenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.DedAceImpBenColumn), Value, dt760_063.DedAceImpBenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedAceImpBen(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceImpBenColumn), dt760_063.DedAceImpBenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with every amount in this class, the Int64 is stored on write as given, so units and
        ''' scaling are whatever the callers use.
        ''' </summary>
        Public Property DedAceResiduo() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceResiduoColumn), dt760_063.DedAceResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.DedAceResiduoColumn), Value, dt760_063.DedAceResiduoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedAceResiduo(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceResiduoColumn), dt760_063.DedAceResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DedAceRiversato() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceRiversatoColumn), dt760_063.DedAceRiversatoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.DedAceRiversatoColumn), Value, dt760_063.DedAceRiversatoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedAceRiversato(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.DedAceRiversatoColumn), dt760_063.DedAceRiversatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotRendAttr and TotRendTot are stored separately. Neither getter computes one from the
        ''' other or from the DedAce columns.
        ''' </summary>
        Public Property TotRendAttr() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.TotRendAttrColumn), dt760_063.TotRendAttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.TotRendAttrColumn), Value, dt760_063.TotRendAttrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRendAttr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.TotRendAttrColumn), dt760_063.TotRendAttrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRendTot() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.TotRendTotColumn), dt760_063.TotRendTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.TotRendTotColumn), Value, dt760_063.TotRendTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRendTot(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_063.TotRendTotColumn), dt760_063.TotRendTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last paired column. A new one follows the same shape: a column member on dt760_063, a
        ''' read-write property passing False, and a read-only overload forwarding bolNegative.
        ''' </summary>
        Public Property TotRecACEInn() As Int64
            Get
                Return GetFieldlong(Me(dt760_063.TotRecACEInnColumn), dt760_063.TotRecACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_063.TotRecACEInnColumn), Value, dt760_063.TotRecACEInnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRecACEInn(ByVal bolNegative As Boolean) As Int64
            Get
                ' This overload reads the same cell as TotRecACEInn() and has no setter, so it
                ' cannot be used to write the column.
                Return GetFieldlong(Me(dt760_063.TotRecACEInnColumn), dt760_063.TotRecACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
