' Holds a typed DataTable and row for a fixed-width record of twelve columns. Each column carries
' five extended properties (a type code, a field width, a decimal count, a validity code and a
' description), and the widths add up to the 42 that RetLenTab reports. InitClass builds the
' columns in a fixed order, and the XxxColumn properties hand them to the row accessors.
' NewRowFromBuilder makes the base DataTable create X836RSAggRow objects, which is what lets
' NewX836RSAggRow and Item cast their results. Each row caches its table, turns DBNull into a
' blank default when read, turns blanks back into DBNull when written, and cuts strings to the
' column width.
Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X836RSAggDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Columns are added in this order, which fixes their ordinals. Each string field's
        ''' MaxLength equals bridator ExtLenCampoOrg, and the row setters cut values to that same width.
        ''' </summary>
        Private Sub InitClass()

            ' This column sets no MaxLength, so DataColumn keeps its default of -1 and puts no
            ' limit on length. Its ExtLenCampoOrg of 0 adds nothing to the 42 of RetLenTab.
            dcX836_DB7602023TCO = New System.Data.DataColumn("X836_DB7602023TCO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX836_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            dcX836_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            ' Every column in this table gets ExtLenDec 2 and ExtTipoValidita 0, even the text,
            ' date and Boolean ones, so these two keys never tell columns apart here.
            dcX836_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX836_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' noraml row
            dcX836_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO RS SOCIETA' Ulteriori righi RS74")
            ' Columns.Add gives each column the next ordinal, so this one is ordinal 0. Reordering
            ' the Add calls would shift every later ordinal.
            Me.Columns.Add(dcX836_DB7602023TCO)

            dcX836_FLAG = New System.Data.DataColumn("X836_FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With MaxLength set, DataTable throws on a longer string. The typed setter's
            ' Left(Value, 1) keeps writes through X836_FLAG within bounds, but a write by column
            ' name or ordinal skips that cut.
            dcX836_FLAG.MaxLength = 1
            dcX836_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            dcX836_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX836_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX836_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' noraml row
            dcX836_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            Me.Columns.Add(dcX836_FLAG)

            ' Chiave, CodFis and SubIns share ExtTipoCampoOrg 4 and differ only in width: 2, 11
            ' and 1. In each of them MaxLength matches ExtLenCampoOrg.
            dcX836_Chiave = New System.Data.DataColumn("X836_Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX836_Chiave.MaxLength = 2
            dcX836_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX836_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX836_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX836_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' chiave
            dcX836_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(dcX836_Chiave)

            dcX836_CodFis = New System.Data.DataColumn("X836_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A MaxLength of 11 is the same limit the X836_CodFis setter applies with Left(Value,
            ' 11), so a trimmed value is never rejected here.
            dcX836_CodFis.MaxLength = 11
            dcX836_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX836_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            dcX836_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX836_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' chiave
            dcX836_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            Me.Columns.Add(dcX836_CodFis)

            dcX836_SubIns = New System.Data.DataColumn("X836_SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX836_SubIns.MaxLength = 1
            dcX836_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX836_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX836_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX836_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' chiave
            dcX836_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            Me.Columns.Add(dcX836_SubIns)

            ' The width of 8 exists only as metadata on a DateTime column, and nothing in the
            ' table enforces it. IniPer and FinPer together give 16 of RetLenTab's 42.
            dcX836_IniPer = New System.Data.DataColumn("X836_IniPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX836_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX836_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX836_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX836_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' chiave
            dcX836_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX836_IniPer)

            dcX836_FinPer = New System.Data.DataColumn("X836_FinPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX836_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX836_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX836_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX836_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX836_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX836_FinPer)

            ' Because of DefaultValue False, a new row reads False without reaching the getter's
            ' catch. The setter still writes DBNull for False, so this column may hold either
            ' False or DBNull, and both read back as False.
            dcX836_Simulazione = New System.Data.DataColumn("X836_Simulazione", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX836_Simulazione.DefaultValue = False
            dcX836_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX836_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX836_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX836_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' chiave
            dcX836_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(dcX836_Simulazione)

            ' TipoDich is a one-character string with ExtTipoCampoOrg 2, the same code used by the
            ' date columns and the three S74 columns.
            dcX836_TipoDich = New System.Data.DataColumn("X836_TipoDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX836_TipoDich.MaxLength = 1
            dcX836_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX836_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX836_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX836_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' chiave
            dcX836_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            Me.Columns.Add(dcX836_TipoDich)

            ' The three S74CodEst columns differ only in name and description. Each is a
            ' 3-character string, so together they add 9 to the table width.
            dcX836_S74CodEst1 = New System.Data.DataColumn("X836_S74CodEst1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX836_S74CodEst1.MaxLength = 3
            dcX836_S74CodEst1.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX836_S74CodEst1.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            dcX836_S74CodEst1.ExtendedProperties.Add("ExtLenDec", 2)
            dcX836_S74CodEst1.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX836_S74CodEst1.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice Stato estero 1 (SC=RS74)")
            Me.Columns.Add(dcX836_S74CodEst1)

            dcX836_S74CodEst2 = New System.Data.DataColumn("X836_S74CodEst2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX836_S74CodEst2.MaxLength = 3
            dcX836_S74CodEst2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX836_S74CodEst2.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            dcX836_S74CodEst2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX836_S74CodEst2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX836_S74CodEst2.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice Stato estero 2 (SC=RS74)")
            Me.Columns.Add(dcX836_S74CodEst2)

            dcX836_S74CodEst3 = New System.Data.DataColumn("X836_S74CodEst3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX836_S74CodEst3.MaxLength = 3
            dcX836_S74CodEst3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX836_S74CodEst3.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            dcX836_S74CodEst3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX836_S74CodEst3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX836_S74CodEst3.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice Stato estero 3 (SC=RS74)")
            ' This last Add gives ordinal 11, so the table ends with twelve columns at ordinals 0
            ' through 11.
            Me.Columns.Add(dcX836_S74CodEst3)

        End Sub


        '''<summary>
        '''Accesso alla colonna DB7602023TCO
        '''</summary>
        '''<value>Colonna DB7602023TCO.
        '''Type: String
        '''Group: Generale
        '''Pos - Lung - Dec: 0 - 0 - 2
        '''Tipo Difetto: 
        '''Default Value: 
        '''Descrizione:  QUADRO RS SOCIETA' Ulteriori righi RS74
        '''</value>
        Public ReadOnly Property X836_DB7602023TCOColumn() As System.Data.DataColumn
            Get
                ' Each XxxColumn property returns the object created in InitClass. The row
                ' accessors index by these objects, not by name or ordinal, so renaming a column
                ' does not break them.
                Return dcX836_DB7602023TCO
            End Get
        End Property
        '''<summary>
        '''Accesso alla colonna FLAG
        '''</summary>
        '''<value>Colonna FLAG.
        '''Type: String
        '''Group: Generale
        '''Pos - Lung - Dec: 1 - 1 - 2
        '''Tipo Difetto: 
        '''Default Value: 
        '''Descrizione:  Identificatore Record
        '''</value>
        Public ReadOnly Property X836_FLAGColumn() As System.Data.DataColumn
            Get
                Return dcX836_FLAG
            End Get
        End Property
        '''<summary>
        '''Accesso alla colonna Chiave
        '''</summary>
        '''<value>Colonna Chiave.
        '''Type: String
        '''Group: Generale
        '''Pos - Lung - Dec: 4 - 2 - 2
        '''Tipo Difetto: 
        '''Default Value: 
        '''Descrizione:  KEY
        '''</value>
        Public ReadOnly Property X836_ChiaveColumn() As System.Data.DataColumn
            Get
                Return dcX836_Chiave
            End Get
        End Property
        '''<summary>
        '''Accesso alla colonna CodFis
        '''</summary>
        '''<value>Colonna CodFis.
        '''Type: String
        '''Group: Generale
        '''Pos - Lung - Dec: 4 - 11 - 2
        '''Tipo Difetto: 
        '''Default Value: 
        '''Descrizione:  CODICE FISCALE (CHIAVE)
        '''</value>
        Public ReadOnly Property X836_CodFisColumn() As System.Data.DataColumn
            Get
                Return dcX836_CodFis
            End Get
        End Property
        '''<summary>
        '''Accesso alla colonna SubIns
        '''</summary>
        '''<value>Colonna SubIns.
        '''Type: String
        '''Group: Generale
        '''Pos - Lung - Dec: 4 - 1 - 2
        '''Tipo Difetto: 
        '''Default Value: 
        '''Descrizione:  SUBCODICE INSERIMENTO (CHIAVE)
        '''</value>
        Public ReadOnly Property X836_SubInsColumn() As System.Data.DataColumn
            Get
                Return dcX836_SubIns
            End Get
        End Property
        '''<summary>
        '''Accesso alla colonna IniPer
        '''</summary>
        '''<value>Colonna IniPer.
        '''Type: DateTime
        '''Group: Generale
        '''Pos - Lung - Dec: 2 - 8 - 2
        '''Tipo Difetto: 
        '''Default Value: 
        '''Descrizione:  DATA INIZIO ESERCIZIO (CHIAVE)
        '''</value>
        Public ReadOnly Property X836_IniPerColumn() As System.Data.DataColumn
            Get
                Return dcX836_IniPer
            End Get
        End Property
        '''<summary>
        '''Accesso alla colonna FinPer
        '''</summary>
        '''<value>Colonna FinPer.
        '''Type: DateTime
        '''Group: Generale
        '''Pos - Lung - Dec: 2 - 8 - 2
        '''Tipo Difetto: 
        '''Default Value: 
        '''Descrizione:  DATA FINE ESERCIZIO (CHIAVE)
        '''</value>
        Public ReadOnly Property X836_FinPerColumn() As System.Data.DataColumn
            Get
                Return dcX836_FinPer
            End Get
        End Property
        '''<summary>
        '''Accesso alla colonna Simulazione
        '''</summary>
        '''<value>Colonna Simulazione.
        '''Type: Boolean
        '''Group: Generale
        '''Pos - Lung - Dec: 4 - 1 - 2
        '''Tipo Difetto: 
        '''Default Value: 
        '''Descrizione:  BARRARE CON X SE SIMULAZIONE (CHIAVE)
        '''</value>
        Public ReadOnly Property X836_SimulazioneColumn() As System.Data.DataColumn
            Get
                Return dcX836_Simulazione
            End Get
        End Property
        '''<summary>
        '''Accesso alla colonna TipoDich
        '''</summary>
        '''<value>Colonna TipoDich.
        '''Type: String
        '''Group: Generale
        '''Pos - Lung - Dec: 2 - 1 - 2
        '''Tipo Difetto: 
        '''Default Value: 
        '''Descrizione:  TIPO DICHIARAZIONE (CHIAVE)
        '''</value>
        Public ReadOnly Property X836_TipoDichColumn() As System.Data.DataColumn
            Get
                Return dcX836_TipoDich
            End Get
        End Property
        '''<summary>
        '''Accesso alla colonna S74CodEst1
        '''</summary>
        '''<value>Colonna S74CodEst1.
        '''Type: String
        '''Group: Generale
        '''Pos - Lung - Dec: 2 - 3 - 2
        '''Tipo Difetto: 
        '''Default Value: 
        '''Descrizione:  Codice Stato estero 1 (SC=RS74)
        '''</value>
        Public ReadOnly Property X836_S74CodEst1Column() As System.Data.DataColumn
            Get
                Return dcX836_S74CodEst1
            End Get
        End Property
        '''<summary>
        '''Accesso alla colonna S74CodEst2
        '''</summary>
        '''<value>Colonna S74CodEst2.
        '''Type: String
        '''Group: Generale
        '''Pos - Lung - Dec: 2 - 3 - 2
        '''Tipo Difetto: 
        '''Default Value: 
        '''Descrizione:  Codice Stato estero 2 (SC=RS74)
        '''</value>
        Public ReadOnly Property X836_S74CodEst2Column() As System.Data.DataColumn
            Get
                Return dcX836_S74CodEst2
            End Get
        End Property
        '''<summary>
        '''Accesso alla colonna S74CodEst3
        '''</summary>
        '''<value>Colonna S74CodEst3.
        '''Type: String
        '''Group: Generale
        '''Pos - Lung - Dec: 2 - 3 - 2
        '''Tipo Difetto: 
        '''Default Value: 
        '''Descrizione:  Codice Stato estero 3 (SC=RS74)
        '''</value>
        Public ReadOnly Property X836_S74CodEst3Column() As System.Data.DataColumn
            Get
                Return dcX836_S74CodEst3
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                ' This mirrors Rows.Count directly, so an empty table gives 0.
                Return Me.Rows.Count()
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As X836RSAggRow
            Get
                ' The index is the zero-based position in Rows, and a position outside 0..Count-1
                ' throws from DataRowCollection. The cast works because NewRowFromBuilder creates
                ' every row as X836RSAggRow.
                Return CType(MyBase.Rows(index), X836RSAggRow)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable

            ' The base Clone copies the schema without any rows. The result is cast back to this
            ' typed table before InitVars is run on the copy.
            Dim cln As X836RSAggDataTable = CType(MyBase.Clone(), X836RSAggDataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function NewX836RSAggRow() As X836RSAggRow
            ' The row comes back detached, with X836_Simulazione already False from DefaultValue
            ' and every other column DBNull, until AddX836RSAggRow attaches it.
            Return CType(MyBase.NewRow, X836RSAggRow)
        End Function

        Public Sub RemoveX836RSAggRow(ByVal row As X836RSAggRow)
            ' Rows.Remove takes the row out at once rather than marking it Deleted, so change
            ' tracking and a later AcceptChanges or update never see a removal.
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub AddX836RSAggRow(ByVal row As X836RSAggRow)
            ' Rows.Add throws ArgumentException if the row already belongs to this table or to
            ' another one. Create rows through NewX836RSAggRow on this same table.
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields rows typed as Object, so a For Each over the table needs a
            ' cast to X836RSAggRow to reach the typed properties.
            Return MyBase.Rows.GetEnumerator
        End Function


        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' DataTable.NewRow calls this override, which is why every row in this table is an
            ' X836RSAggRow and why its constructor can take the builder.
            Return New X836RSAggRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' The base DataTable uses this type when it creates row arrays, so those arrays hold
            ' X836RSAggRow elements.
            Return GetType(X836RSAggRow)
        End Function

        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As System.Data.DataColumn) As Integer
            Get
                ' This reads the key from whichever column is passed, not only this table's. If
                ' the key is missing, the lookup yields Nothing, which CType turns into 0.
                Return CType(dc.ExtendedProperties.Item("ExtTipoCampoOrg"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As System.Data.DataColumn) As Integer
            Get
                ' For example, ExtLenCampoOrg(X836_CodFisColumn) returns 11 and
                ' ExtLenCampoOrg(X836_DB7602023TCOColumn) returns 0. Integer conversion works here
                ' because InitClass stores plain Integers.
                Return CType(dc.ExtendedProperties.Item("ExtLenCampoOrg"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtLenDec(ByVal dc As System.Data.DataColumn) As Integer
            Get
                ' InitClass stores 2 here for every column, so this returns 2 for any of the
                ' twelve.
                Return CType(dc.ExtendedProperties.Item("ExtLenDec"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtTipoValidita(ByVal dc As System.Data.DataColumn) As Integer
            Get
                ' InitClass stores 0 here for every column, so this returns 0 for any of the
                ' twelve.
                Return CType(dc.ExtendedProperties.Item("ExtTipoValidita"), Integer)
            End Get
        End Property

        '''<summary>
        '''Ritorna la lunghezza fisica della tabella X836RSAgg
        '''</summary>
        '''<value>Int. Lunghezza tabella X836RSAgg.</value>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                ' The 42 is the sum of the ExtLenCampoOrg values in InitClass:
                ' 0+1+2+11+1+8+8+1+1+3+3+3. As a constant, it does not follow a change of width
                ' made in InitClass.
                Return 42
            End Get
        End Property


        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As System.Data.DataColumn) As String
            Get
                ' For a column without this key, the lookup yields Nothing and CType returns
                ' Nothing rather than an empty string.
                Return CType(dc.ExtendedProperties.Item("ExtDescrizioneOrg"), String)
            End Get
        End Property

    End Class

    '''<summary>
    '''Rappresenta la riga della tabella TmpTraSC.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Public Class X836RSAggRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Row typed for X836RSAggDataTable. The table reference is cached once at construction, so
        ''' each accessor reaches bridator column without casting Table again. Getters turn DBNull into
        ''' "", a zero-tick Date or False. Setters turn those same values back into DBNull, so a
        ''' blank written and read back compares equal.
        ''' </summary>
        Dim dtX836RSAgg As X836RSAggDataTable

        ''' <summary>
        ''' The builder comes from NewRowFromBuilder, and the base constructor ties the row to its
        ''' table, so Table is already set when the cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cached table is used by every accessor, and the cast throws InvalidCastException
            ' if the row is built for a table of another type.
            dtX836RSAgg = CType(Table, X836RSAggDataTable)
        End Sub


        Public Property X836_DB7602023TCO() As String
            Get
                ' CType of DBNull to String throws InvalidCastException, and the catch turns that
                ' into an empty string. Other exceptions, such as reading a deleted row, are not
                ' caught and reach the caller.
                Try
                    Return (CType(Me(dtX836RSAgg.X836_DB7602023TCOColumn), String))
                Catch e As System.InvalidCastException
                    Return ("")
                End Try
            End Get
            Set(ByVal Value As String)
                ' In VB, comparing Nothing with "" gives True, so both Nothing and an empty string
                ' clear the column to DBNull.
                If (Value = "") Then
                    Me(dtX836RSAgg.X836_DB7602023TCOColumn) = System.Convert.DBNull
                Else
                    Me(dtX836RSAgg.X836_DB7602023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property
        Public Property X836_FLAG() As String
            Get
                Try
                    ' A stored value comes back as it was written. Only DBNull is mapped to an
                    ' empty string.
                    Return (CType(Me(dtX836RSAgg.X836_FLAGColumn), String))
                Catch e As System.InvalidCastException
                    Return ("")
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(dtX836RSAgg.X836_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most one character, so "AB" is stored as "A". A shorter value
                    ' passes unchanged, because Left never pads.
                    Me(dtX836RSAgg.X836_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        Public Property X836_Chiave() As String
            Get
                Try
                    ' A blank key column reads as "" the same way DBNull does, so a caller cannot
                    ' tell an unset key from one cleared by the setter.
                    Return (CType(Me(dtX836RSAgg.X836_ChiaveColumn), String))
                Catch e As System.InvalidCastException
                    Return ("")
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(dtX836RSAgg.X836_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' "ABC" is stored as "AB", which matches the MaxLength of 2 set in InitClass.
                    Me(dtX836RSAgg.X836_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property
        Public Property X836_CodFis() As String
            Get
                Try
                    Return (CType(Me(dtX836RSAgg.X836_CodFisColumn), String))
                Catch e As System.InvalidCastException
                    Return ("")
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(dtX836RSAgg.X836_CodFisColumn) = System.Convert.DBNull
                Else
                    ' The field is 11 characters wide, so a 16-character value keeps only bridator
                    ' first 11.
                    Me(dtX836RSAgg.X836_CodFisColumn) = Left(Value, 11)
                End If
            End Set
        End Property
        Public Property X836_SubIns() As String
            Get
                Try
                    ' The getter has the same DBNull-to-"" rule as the other string columns.
                    Return (CType(Me(dtX836RSAgg.X836_SubInsColumn), String))
                Catch e As System.InvalidCastException
                    Return ("")
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(dtX836RSAgg.X836_SubInsColumn) = System.Convert.DBNull
                Else
                    ' "12" is stored as "1", which fits the one-character MaxLength.
                    Me(dtX836RSAgg.X836_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        Public Property X836_IniPer() As Date
            Get
                Try
                    ' Casting DBNull to Date throws InvalidCastException, so an unset date reads
                    ' as New Date(0): zero ticks, midnight of 1 January of year 1.
                    Return (CType(Me(dtX836RSAgg.X836_IniPerColumn), Date))
                Catch e As System.InvalidCastException
                    Return (New Date(0))
                End Try
            End Get
            Set(ByVal Value As Date)
                ' Only a Date of exactly zero ticks is cleared to DBNull. A date on that first day
                ' with any time part is not zero ticks, so it is stored as it is.
                If (Value = New Date(0)) Then
                    Me(dtX836RSAgg.X836_IniPerColumn) = System.Convert.DBNull
                Else
                    Me(dtX836RSAgg.X836_IniPerColumn) = Value
                End If
            End Set
        End Property
        Public Property X836_FinPer() As Date
            Get
                Try
                    ' FinPer reads the same way as IniPer, so a row with neither date set gives
                    ' two equal zero-tick values.
                    Return (CType(Me(dtX836RSAgg.X836_FinPerColumn), Date))
                Catch e As System.InvalidCastException
                    Return (New Date(0))
                End Try
            End Get
            Set(ByVal Value As Date)
                ' Writing the value the getter returns for DBNull puts DBNull back, so reading
                ' then writing an unset FinPer leaves it unset.
                If (Value = New Date(0)) Then
                    Me(dtX836RSAgg.X836_FinPerColumn) = System.Convert.DBNull
                Else
                    Me(dtX836RSAgg.X836_FinPerColumn) = Value
                End If
            End Set
        End Property
        Public Property X836_Simulazione() As Boolean
            Get
                Try
                    ' This reads False both for the False set by DefaultValue and for DBNull
                    ' written by the setter.
                    Return (CType(Me(dtX836RSAgg.X836_SimulazioneColumn), Boolean))
                Catch e As System.InvalidCastException
                    Return (False)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' Setting False stores DBNull rather than False. A filter expression comparing
                ' this column with False does not match those rows, even though the getter reports
                ' False for them.
                If (Value = False) Then
                    Me(dtX836RSAgg.X836_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(dtX836RSAgg.X836_SimulazioneColumn) = Value
                End If
            End Set
        End Property
        Public Property X836_TipoDich() As String
            Get
                Try
                    ' TipoDich reads "" when the column is DBNull, as the other string accessors
                    ' do.
                    Return (CType(Me(dtX836RSAgg.X836_TipoDichColumn), String))
                Catch e As System.InvalidCastException
                    Return ("")
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(dtX836RSAgg.X836_TipoDichColumn) = System.Convert.DBNull
                Else
                    ' "AB" is stored as "A", since TipoDich is one character wide.
                    Me(dtX836RSAgg.X836_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        Public Property X836_S74CodEst1() As String
            Get
                Try
                    ' The three S74CodEst getters share the same rule: DBNull reads as "".
                    Return (CType(Me(dtX836RSAgg.X836_S74CodEst1Column), String))
                Catch e As System.InvalidCastException
                    Return ("")
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(dtX836RSAgg.X836_S74CodEst1Column) = System.Convert.DBNull
                Else
                    ' "ABCD" is stored as "ABC", and a one- or two-character code is kept
                    ' unchanged.
                    Me(dtX836RSAgg.X836_S74CodEst1Column) = Left(Value, 3)
                End If
            End Set
        End Property
        Public Property X836_S74CodEst2() As String
            Get
                Try
                    Return (CType(Me(dtX836RSAgg.X836_S74CodEst2Column), String))
                Catch e As System.InvalidCastException
                    Return ("")
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(dtX836RSAgg.X836_S74CodEst2Column) = System.Convert.DBNull
                Else
                    ' The cut to 3 matches MaxLength 3, so the DataColumn never rejects a value
                    ' written here.
                    Me(dtX836RSAgg.X836_S74CodEst2Column) = Left(Value, 3)
                End If
            End Set
        End Property
        Public Property X836_S74CodEst3() As String
            Get
                Try
                    Return (CType(Me(dtX836RSAgg.X836_S74CodEst3Column), String))
                Catch e As System.InvalidCastException
                    Return ("")
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(dtX836RSAgg.X836_S74CodEst3Column) = System.Convert.DBNull
                Else
                    ' This is the last field of the row, and it also stores at most 3 characters,
                    ' ending the 42-wide layout counted by RetLenTab.
                    Me(dtX836RSAgg.X836_S74CodEst3Column) = Left(Value, 3)
                End If
            End Set
        End Property
    End Class

End Class
