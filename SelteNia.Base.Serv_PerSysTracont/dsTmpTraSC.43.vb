Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X813ECEntiDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The row properties read their values through these column accessors. If one returned
        ''' Nothing, the row indexer would throw an error that the getters' InvalidCastException
        ''' handlers do not catch.
        ''' </summary>
        Public ReadOnly Property X813_DB7602023TCOColumn() As DataColumn
            Get
                Return Me.dcX813_DB7602023TCO
            End Get
        End Property

        ''' <summary>
        ''' Values written through X813_FLAG are either DBNull or a single character, because its
        ''' setter maps "" and Nothing to DBNull and keeps only the first character of anything
        ''' longer.
        ''' </summary>
        Public ReadOnly Property X813_FLAGColumn() As DataColumn
            Get
                Return Me.dcX813_FLAG
            End Get
        End Property

        ''' <summary>
        ''' X813_Chiave reads and writes here. Values set through that property are DBNull or at
        ''' most 2 characters, so a filter on this column that compares against a longer key will
        ''' not match rows written by that setter.
        ''' </summary>
        Public ReadOnly Property X813_ChiaveColumn() As DataColumn
            Get
                Return Me.dcX813_Chiave
            End Get
        End Property

        ''' <summary>
        ''' X813_CodFis writes here. Values set through it are DBNull or at most 11 characters, and
        ''' the getter returns whatever the column holds without shortening it.
        ''' </summary>
        Public ReadOnly Property X813_CodFisColumn() As DataColumn
            Get
                Return Me.dcX813_CodFis
            End Get
        End Property

        ''' <summary>
        ''' X813_SubIns writes here. As with X813_FLAG, values set through it are DBNull or one
        ''' character long.
        ''' </summary>
        Public ReadOnly Property X813_SubInsColumn() As DataColumn
            Get
                Return Me.dcX813_SubIns
            End Get
        End Property

        ''' <summary>
        ''' X813_IniPer stores DBNull here for the default Date. A row filter such as "X813_IniPer
        ''' IS NULL" therefore finds rows whose start was set to New Date, while the property itself
        ''' reports New Date for them.
        ''' </summary>
        Public ReadOnly Property X813_IniPerColumn() As DataColumn
            Get
                Return Me.dcX813_IniPer
            End Get
        End Property

        ''' <summary>
        ''' X813_FinPer follows the same mapping as X813_IniPer. The default Date is held here as
        ''' DBNull, and any other Date is held as given.
        ''' </summary>
        Public ReadOnly Property X813_FinPerColumn() As DataColumn
            Get
                Return Me.dcX813_FinPer
            End Get
        End Property

        ''' <summary>
        ''' When written through X813_Simulazione, this column holds only DBNull or True. False is
        ''' never stored, so a filter testing for False finds no rows written that way.
        ''' </summary>
        Public ReadOnly Property X813_SimulazioneColumn() As DataColumn
            Get
                Return Me.dcX813_Simulazione
            End Get
        End Property

        ''' <summary>
        ''' X813_TipoDich writes here, with the same one-character rule as X813_FLAG and
        ''' X813_SubIns.
        ''' </summary>
        Public ReadOnly Property X813_TipoDichColumn() As DataColumn
            Get
                Return Me.dcX813_TipoDich
            End Get
        End Property

        ''' <summary>
        ''' When written through X813_EC1_Bar, this column holds DBNull or True, never False. The
        ''' same holds for the EC2 to EC6 Bar columns and their row properties.
        ''' </summary>
        Public ReadOnly Property X813_EC1_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC1_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC2_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC2_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC3_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC3_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC4_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC4_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC5_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC5_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC6_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC6_Bar
            End Get
        End Property

        ''' <summary>
        ''' X813_EC1_EccPreg writes here. Zero is stored as DBNull, so a filter "X813_EC1_EccPreg =
        ''' 0" does not match rows set to zero through the property.
        ''' </summary>
        Public ReadOnly Property X813_EC1_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC1_EccPreg
            End Get
        End Property

        ''' <summary>
        ''' X813_EC1_Dec writes here with the same zero-to-DBNull rule as X813_EC1_EccPreg.
        ''' </summary>
        Public ReadOnly Property X813_EC1_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC1_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC2_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC2_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC2_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC2_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC3_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC3_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC3_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC3_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC4_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC4_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC4_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC4_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC5_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC5_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC5_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC5_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC6_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC6_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC6_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC6_Dec
            End Get
        End Property

        Public ReadOnly Property X813_Marchi_EccResColumn() As DataColumn
            Get
                Return Me.dcX813_Marchi_EccRes
            End Get
        End Property

        Public ReadOnly Property X813_Avviam_EccResColumn() As DataColumn
            Get
                Return Me.dcX813_Avviam_EccRes
            End Get
        End Property

        Public ReadOnly Property X813_EC8_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC8_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC9_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC9_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC10_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC10_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC11_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC11_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC8_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC8_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC8_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC8_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC9_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC9_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC9_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC9_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC10_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC10_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC10_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC10_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC11_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC11_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC11_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC11_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC13_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC13_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC14_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC14_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC15_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC15_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC16_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC16_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC17_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC17_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC18_BarColumn() As DataColumn
            Get
                Return Me.dcX813_EC18_Bar
            End Get
        End Property

        Public ReadOnly Property X813_EC13_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC13_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC13_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC13_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC14_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC14_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC14_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC14_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC15_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC15_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC15_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC15_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC16_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC16_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC16_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC16_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC17_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC17_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC17_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC17_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC18_EccPregColumn() As DataColumn
            Get
                Return Me.dcX813_EC18_EccPreg
            End Get
        End Property

        Public ReadOnly Property X813_EC18_DecColumn() As DataColumn
            Get
                Return Me.dcX813_EC18_Dec
            End Get
        End Property

        Public ReadOnly Property X813_EC1_ValCivColumn() As DataColumn
            Get
                Return Me.dcX813_EC1_ValCiv
            End Get
        End Property

        Public ReadOnly Property X813_EC1_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC1_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC2_ValCivColumn() As DataColumn
            Get
                Return Me.dcX813_EC2_ValCiv
            End Get
        End Property

        Public ReadOnly Property X813_EC2_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC2_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC3_ValCivColumn() As DataColumn
            Get
                Return Me.dcX813_EC3_ValCiv
            End Get
        End Property

        Public ReadOnly Property X813_EC3_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC3_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC4_ValCivColumn() As DataColumn
            Get
                Return Me.dcX813_EC4_ValCiv
            End Get
        End Property

        Public ReadOnly Property X813_EC4_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC4_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC5_ValCivColumn() As DataColumn
            Get
                Return Me.dcX813_EC5_ValCiv
            End Get
        End Property

        Public ReadOnly Property X813_EC5_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC5_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC6_ValCivColumn() As DataColumn
            Get
                Return Me.dcX813_EC6_ValCiv
            End Get
        End Property

        Public ReadOnly Property X813_EC6_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC6_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC8_ManColumn() As DataColumn
            Get
                Return Me.dcX813_EC8_Man
            End Get
        End Property

        Public ReadOnly Property X813_EC8_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC8_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC9_ManColumn() As DataColumn
            Get
                Return Me.dcX813_EC9_Man
            End Get
        End Property

        Public ReadOnly Property X813_EC9_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC9_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC10_ManColumn() As DataColumn
            Get
                Return Me.dcX813_EC10_Man
            End Get
        End Property

        Public ReadOnly Property X813_EC10_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC10_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC11_ManColumn() As DataColumn
            Get
                Return Me.dcX813_EC11_Man
            End Get
        End Property

        Public ReadOnly Property X813_EC11_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC11_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC13_ManColumn() As DataColumn
            Get
                Return Me.dcX813_EC13_Man
            End Get
        End Property

        Public ReadOnly Property X813_EC13_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC13_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC14_ManColumn() As DataColumn
            Get
                Return Me.dcX813_EC14_Man
            End Get
        End Property

        Public ReadOnly Property X813_EC14_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC14_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC15_ManColumn() As DataColumn
            Get
                Return Me.dcX813_EC15_Man
            End Get
        End Property

        Public ReadOnly Property X813_EC15_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC15_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC16_ManColumn() As DataColumn
            Get
                Return Me.dcX813_EC16_Man
            End Get
        End Property

        Public ReadOnly Property X813_EC16_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC16_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC17_ManColumn() As DataColumn
            Get
                Return Me.dcX813_EC17_Man
            End Get
        End Property

        Public ReadOnly Property X813_EC17_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC17_ValFis
            End Get
        End Property

        Public ReadOnly Property X813_EC18_ManColumn() As DataColumn
            Get
                Return Me.dcX813_EC18_Man
            End Get
        End Property

        Public ReadOnly Property X813_EC18_ValFisColumn() As DataColumn
            Get
                Return Me.dcX813_EC18_ValFis
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count is read fresh on each call. It is 0 on a table just returned by Clone, since
        ''' Clone copies no rows, and it leaves out detached rows from NewX813ECEntiRow until they
        ''' are passed to AddX813ECEntiRow.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked Deleted that have not been accepted yet. Their typed
                ' properties throw when read.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positions follow the order of Rows. After RemoveX813ECEntiRow the later rows shift down:
        ''' with 3 rows, removing the row at index 1 makes the former index 2 readable at index 1,
        ''' and index 2 then throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As X813ECEntiRow
            Get
                ' An index outside 0 to Count - 1 throws; no default row is returned.
                Return CType(Me.Rows(index), X813ECEntiRow)
            End Get
        End Property

        ''' <summary>
        ''' Each clone has its own empty row collection. A row of this table cannot be passed to the
        ''' clone's AddX813ECEntiRow, because it already belongs to this table. Its values have to
        ''' go into a row made by the clone's NewX813ECEntiRow, or in through DataTable.ImportRow.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone copies the schema without the rows. InitVars is then run on the
            ' copy so bridator column fields are set before it is returned.
            Dim cln As X813ECEntiDataTable = CType(MyBase.Clone, X813ECEntiDataTable)
            ' Rows later created in the clone cache the clone as their table and reach their
            ' columns through the clone's accessors. For that reason this call has to happen
            ' before the clone is handed out and before any row is made in it.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is an X813ECEntiRow whose
        ''' constructor has already cached this table. Its typed properties can therefore be set
        ''' while it is still detached, with the same DBNull mapping for "", New Date, False and 0
        ''' as on an attached row.
        ''' </summary>
        Public Function NewX813ECEntiRow() As X813ECEntiRow
            ' The new row is detached: it holds the column defaults but is not in Rows until
            ' AddX813ECEntiRow is called.
            Return CType(Me.NewRow, X813ECEntiRow)
        End Function


        ''' <summary>
        ''' The removed row becomes detached but stays tied to this table. It can be passed to
        ''' AddX813ECEntiRow again, and its typed properties still resolve columns through the table
        ''' cached in its constructor.
        ''' </summary>
        Public Sub RemoveX813ECEntiRow(ByVal row As X813ECEntiRow)
            ' Rows.Remove drops the row at once instead of marking it Deleted, so no delete is
            ' left for a later update to send.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The values already set on a detached row from NewX813ECEntiRow are kept when it is added
        ''' here. The usual order is to create the row, set its properties, then add it.
        ''' </summary>
        Public Sub AddX813ECEntiRow(ByVal row As X813ECEntiRow)
            ' Throws if the row already belongs to a table or breaks a constraint of this
            ' table.
            Me.Rows.Add(row)

        End Sub

        ''' <summary>
        ''' Items come back typed as Object. A For Each with an X813ECEntiRow loop variable casts
        ''' each item, which succeeds because NewRowFromBuilder only builds that type.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the same rows that Count counts, including rows marked Deleted.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable.NewRow calls this with a builder it supplies. The builder goes straight to the
        ''' row constructor, which passes it on to DataRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates is an X813ECEntiRow. The casts in Item and
            ' NewX813ECEntiRow depend on this.
            Return New X813ECEntiRow(builder)
        End Function

        ''' <summary>
        ''' The type returned here is the row type this table reports.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' Must name the same type that NewRowFromBuilder builds.
            Return GetType(X813ECEntiRow)
        End Function

        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' A key missing from ExtendedProperties yields Nothing, which CInt turns into
                ' 0. A value that is not numeric throws InvalidCastException. The three Ext
                ' getters below follow the same rule.
                Return CInt(dc.ExtendedProperties("ExtTipoCampoOrg"))
            End Get
        End Property
        ''' <summary>
        ''' For example, an entry holding the string "12" reads as 12. An entry holding the Double
        ''' 2.5 reads as 2, because CInt rounds halves to the even integer.
        ''' </summary>
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
            End Get
        End Property
        ''' <summary>
        ''' Only the ExtendedProperties of the column passed in are read, never this table's own
        ''' columns. A column from another table therefore yields that column's entry.
        ''' </summary>
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenDec"))
            End Get
        End Property
        ''' <summary>
        ''' A Boolean entry converts too: CInt turns True into -1 and False into 0.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoValidita"))
            End Get
        End Property

        ''' <summary>
        ''' The value is the same for every instance, including clones, whatever rows or columns the
        ''' table has.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                ' This is a fixed constant, not derived from the columns of this table, so
                ' changing a column length does not change it.
                Return 841
            End Get
        End Property
        ''' <summary>
        ''' CStr turns a non-string entry into text; for example, an Integer 7 reads as "7".
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                ' Returns Nothing when the column has no ExtDescrizioneOrg entry.
                Return CStr(dc.ExtendedProperties("ExtDescrizioneOrg"))
            End Get
        End Property
    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X813ECEntiRow
        Inherits DataRow

        ''' <summary>
        ''' Because this constructor is Friend, code outside this assembly cannot build rows
        ''' directly. Rows come from NewRow through NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New has to come first, because Me.Table is available only after the DataRow
            ' base has taken the builder. Every getter and setter below goes through the table
            ' reference cached on the next line.
            MyBase.New(rb)

            ' Cached once when the row is built. The cast fails if a row of this type is ever
            ' created for a table that is not an X813ECEntiDataTable.
            Me.dtX813ECEnti = CType(Me.Table, X813ECEntiDataTable)
        End Sub

        Public Property X813_DB7602023TCO() As String
            Get
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_DB7602023TCOColumn), String)
                Catch e As InvalidCastException
                    ' Same rule as the other string columns: a null column reads as "".
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX813ECEnti.X813_DB7602023TCOColumn) = Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_DB7602023TCOColumn) = Left(value, 0)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Round trip: setting "XY" stores "X" and reads back "X", while setting "" stores DBNull
        ''' and reads back "".
        ''' </summary>
        Public Property X813_FLAG() As String
            Get
                Try
                    ' Converting DBNull to String throws InvalidCastException, so a null
                    ' column reads as "" rather than failing.
                    Return CType(Me(Me.dtX813ECEnti.X813_FLAGColumn), String)
                Catch e As InvalidCastException
                    ' Callers therefore cannot tell a null column from an empty string. This
                    ' matches the setter, which never stores "".
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' In Visual Basic, Nothing compares equal to "", so passing Nothing also
                ' stores DBNull.
                If value = "" Then
                    Me(Me.dtX813ECEnti.X813_FLAGColumn) = Convert.DBNull
                Else
                    ' Longer input is cut to bridator first character.
                    Me(Me.dtX813ECEnti.X813_FLAGColumn) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Input of 2 characters or fewer is stored whole, so "A" stays "A". The getter returns the
        ''' stored text or "" for DBNull.
        ''' </summary>
        Public Property X813_Chiave() As String
            Get
                Try
                    ' A non-string value written straight to the column, such as the number 5, is
                    ' converted to its text "5" rather than falling through to "".
                    Return CType(Me(Me.dtX813ECEnti.X813_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX813ECEnti.X813_ChiaveColumn) = Convert.DBNull
                Else
                    ' Only the first 2 characters are kept, so "AB123" is stored as "AB".
                    Me(Me.dtX813ECEnti.X813_ChiaveColumn) = Left(value, 2)
                End If
            End Set
        End Property

        Public Property X813_CodFis() As String
            Get
                Try
                    ' Text longer than 11 characters can only reach the column through writes that
                    ' bypass the setter. This getter returns such text unshortened.
                    Return CType(Me(Me.dtX813ECEnti.X813_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX813ECEnti.X813_CodFisColumn) = Convert.DBNull
                Else
                    ' Input longer than 11 characters keeps only the first 11. For example, a
                    ' 14-character string loses bridator last 3 characters, while shorter input is
                    ' stored whole.
                    Me(Me.dtX813ECEnti.X813_CodFisColumn) = Left(value, 11)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same one-character rule as X813_FLAG: "AB" is stored as "A", and "" or Nothing is stored
        ''' as DBNull.
        ''' </summary>
        Public Property X813_SubIns() As String
            Get
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX813ECEnti.X813_SubInsColumn) = Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_SubInsColumn) = Left(value, 1)
                End If
            End Set
        End Property

        Public Property X813_IniPer() As Date
            Get
                Try
                    ' A DBNull column fails the cast and reads as New Date, the same value the
                    ' setter maps to DBNull, so the pair round-trips.
                    Return CType(Me(Me.dtX813ECEnti.X813_IniPerColumn), Date)
                Catch e As InvalidCastException
                    ' Because the getter hides DBNull, callers test for a missing start with a
                    ' comparison against New Date, not with a null check on the property.
                    Return New Date
                End Try
            End Get
            Set(ByVal value As Date)
                ' Only the exact default Date, midnight of 1 January of year 1, becomes
                ' DBNull. Any other value, including a later time on that same day, is stored
                ' as given.
                If value = New Date Then
                    ' Date equality compares ticks only. A default Date of any DateTimeKind
                    ' therefore also maps to DBNull.
                    Me(Me.dtX813ECEnti.X813_IniPerColumn) = Convert.DBNull
                Else
                    ' Any other value is written with its time of day and Kind as given; no
                    ' truncation to the date part happens here.
                    Me(Me.dtX813ECEnti.X813_IniPerColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The start and end dates are set independently. Nothing in either setter compares
        ''' X813_FinPer with X813_IniPer.
        ''' </summary>
        Public Property X813_FinPer() As Date
            Get
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_FinPerColumn), Date)
                Catch e As InvalidCastException
                    ' Same fallback as X813_IniPer: DBNull, or any stored value that will not
                    ' convert to Date, reads as New Date.
                    Return New Date
                End Try
            End Get
            Set(ByVal value As Date)
                If value = New Date Then
                    Me(Me.dtX813ECEnti.X813_FinPerColumn) = Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_FinPerColumn) = value
                End If
            End Set
        End Property

        Public Property X813_Simulazione() As Boolean
            Get
                Try
                    ' A stored string such as "True" converts. A string that cannot be parsed,
                    ' such as "abc", also raises InvalidCastException and reads as False.
                    Return CType(Me(Me.dtX813ECEnti.X813_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' False is never written as False: it is stored as DBNull, and the getter
                ' turns DBNull back into False. The property reads the same either way, but a
                ' filter or expression on the raw X813_Simulazione column sees DBNull, not
                ' False, for a row set to False.
                If value = False Then
                    Me(Me.dtX813ECEnti.X813_SimulazioneColumn) = Convert.DBNull
                Else
                    ' Only True reaches this branch, so the value written here is always True.
                    Me(Me.dtX813ECEnti.X813_SimulazioneColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The one-character rule of X813_FLAG applies here too; "" and Nothing store DBNull.
        ''' </summary>
        Public Property X813_TipoDich() As String
            Get
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX813ECEnti.X813_TipoDichColumn) = Convert.DBNull
                Else
                    ' "ABC" is stored as "A", and a single character is stored unchanged.
                    Me(Me.dtX813ECEnti.X813_TipoDichColumn) = Left(value, 1)
                End If
            End Set
        End Property

        Public Property X813_EC1_Bar() As Boolean
            Get
                Try
                    ' CType also accepts a stored number: 0 reads as False and any other number as
                    ' True.
                    Return CType(Me(Me.dtX813ECEnti.X813_EC1_BarColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' As with X813_Simulazione, False is stored as DBNull, so a row set to False
                ' and a row never set look the same in the raw column.
                If value = False Then
                    Me(Me.dtX813ECEnti.X813_EC1_BarColumn) = Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC1_BarColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X813_EC2_Bar through X813_EC6_Bar repeat X813_EC1_Bar, each on its own column. Any
        ''' change to the False-to-DBNull rule has to be made in each of them.
        ''' </summary>
        Public Property X813_EC2_Bar() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_EC2_BarColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    Me(Me.dtX813ECEnti.X813_EC2_BarColumn) = Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC2_BarColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as X813_EC1_Bar on the EC3 Bar column: DBNull reads as False, and False is
        ''' written as DBNull.
        ''' </summary>
        Public Property X813_EC3_Bar() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_EC3_BarColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    Me(Me.dtX813ECEnti.X813_EC3_BarColumn) = Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC3_BarColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as X813_EC1_Bar on the EC4 Bar column.
        ''' </summary>
        Public Property X813_EC4_Bar() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_EC4_BarColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    Me(Me.dtX813ECEnti.X813_EC4_BarColumn) = Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC4_BarColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as X813_EC1_Bar on the EC5 Bar column.
        ''' </summary>
        Public Property X813_EC5_Bar() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_EC5_BarColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    Me(Me.dtX813ECEnti.X813_EC5_BarColumn) = Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC5_BarColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as X813_EC1_Bar on the EC6 Bar column.
        ''' </summary>
        Public Property X813_EC6_Bar() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_EC6_BarColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    Me(Me.dtX813ECEnti.X813_EC6_BarColumn) = Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC6_BarColumn) = value
                End If
            End Set
        End Property

        Public Property X813_EC1_EccPreg() As Decimal
            Get
                Try
                    ' Converting DBNull to Decimal throws InvalidCastException, and that is
                    ' what turns a null column into 0. A stored value that will not convert
                    ' also reads as 0. Other exceptions, such as reading a row marked Deleted,
                    ' are not caught.
                    Return CType(Me(Me.dtX813ECEnti.X813_EC1_EccPregColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Zero is stored as DBNull and read back as 0, so the property cannot tell an
                ' explicit zero from a value never set. A raw column sum or filter sees null
                ' here, not 0.
                If value = 0 Then
                    ' 0.00 compares equal to 0, so it is also stored as DBNull and reads back as
                    ' plain 0 without its scale.
                    Me(Me.dtX813ECEnti.X813_EC1_EccPregColumn) = Convert.DBNull
                Else
                    ' Negative and positive values are stored as given, and only zero is mapped.
                    ' For example, -3.5 is written as -3.5 and reads back as -3.5.
                    Me(Me.dtX813ECEnti.X813_EC1_EccPregColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same zero-to-DBNull rule as X813_EC1_EccPreg, applied to the X813_EC1_Dec column.
        ''' </summary>
        Public Property X813_EC1_Dec() As Decimal
            Get
                Try
                    ' A stored Double such as 2.5 converts to the Decimal 2.5. A stored string
                    ' that is not a number raises InvalidCastException and reads as 0.
                    Return CType(Me(Me.dtX813ECEnti.X813_EC1_DecColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    ' Zero and 0.00 both end up as DBNull, so a raw filter on this column sees
                    ' null for them rather than 0.
                    Me(Me.dtX813ECEnti.X813_EC1_DecColumn) = Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC1_DecColumn) = value
                End If
            End Set
        End Property

    End Class

End Class
