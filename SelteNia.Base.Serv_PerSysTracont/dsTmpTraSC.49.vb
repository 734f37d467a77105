' Defines two typed tables and a typed row class nested inside the dsTmpTraSC data set.
' X816ACPEntiDataTable exposes each column through a read-only accessor and creates, adds,
' removes, clones and enumerates X816ACPEntiRow instances, while X817ACFEntiDataTable declares
' column fields and binds them by name. A row reaches its data only through the column accessors
' of its owning table, which it caches when built, so the column fields must be bound before any
' row property is used. String setters cut the value to a fixed length per column and store DBNull
' for an empty value, and date, decimal and Boolean setters store DBNull for their default value.
' Getters catch the cast failure on DBNull and return that default, so an empty value and a null
' one read back the same.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X816ACPEntiDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each Column accessor returns the table's own field instead of searching Columns by name,
        ''' so a row property costs one field read; after Clone the field points at the copy's
        ''' column, not the source's.
        ''' </summary>
        Public ReadOnly Property X816_DB7602023TCOColumn() As DataColumn
            Get
                Return dcX816_DB7602023TCO
            End Get
        End Property

        Public ReadOnly Property X816_FLAGColumn() As DataColumn
            Get
                Return dcX816_FLAG
            End Get
        End Property

        Public ReadOnly Property X816_ChiaveColumn() As DataColumn
            Get
                Return dcX816_Chiave
            End Get
        End Property

        Public ReadOnly Property X816_CodFisColumn() As DataColumn
            Get
                Return dcX816_CodFis
            End Get
        End Property

        Public ReadOnly Property X816_SubInsColumn() As DataColumn
            Get
                Return dcX816_SubIns
            End Get
        End Property

        Public ReadOnly Property X816_IniPerColumn() As DataColumn
            Get
                Return dcX816_IniPer
            End Get
        End Property

        Public ReadOnly Property X816_FinPerColumn() As DataColumn
            Get
                Return dcX816_FinPer
            End Get
        End Property

        Public ReadOnly Property X816_SimulazioneColumn() As DataColumn
            Get
                Return dcX816_Simulazione
            End Get
        End Property

        Public ReadOnly Property X816_TipoDichColumn() As DataColumn
            Get
                Return dcX816_TipoDich
            End Get
        End Property

        Public ReadOnly Property X816_CodFisCColumn() As DataColumn
            Get
                Return dcX816_CodFisC
            End Get
        End Property

        Public ReadOnly Property X816_DenominazioneColumn() As DataColumn
            Get
                Return dcX816_Denominazione
            End Get
        End Property

        Public ReadOnly Property X816_AC2_CodComColumn() As DataColumn
            Get
                Return dcX816_AC2_CodCom
            End Get
        End Property

        Public ReadOnly Property X816_AC2_ComuneColumn() As DataColumn
            Get
                Return dcX816_AC2_Comune
            End Get
        End Property

        Public ReadOnly Property X816_AC2_TerUrbColumn() As DataColumn
            Get
                Return dcX816_AC2_TerUrb
            End Get
        End Property

        Public ReadOnly Property X816_AC2_UrbComColumn() As DataColumn
            Get
                Return dcX816_AC2_UrbCom
            End Get
        End Property

        Public ReadOnly Property X816_AC2_FoglioColumn() As DataColumn
            Get
                Return dcX816_AC2_Foglio
            End Get
        End Property

        Public ReadOnly Property X816_AC2_PartC1Column() As DataColumn
            Get
                Return dcX816_AC2_PartC1
            End Get
        End Property

        Public ReadOnly Property X816_AC2_PartC2Column() As DataColumn
            Get
                Return dcX816_AC2_PartC2
            End Get
        End Property

        Public ReadOnly Property X816_AC2_SubAltColumn() As DataColumn
            Get
                Return dcX816_AC2_SubAlt
            End Get
        End Property

        Public ReadOnly Property X816_AC3_AccDataColumn() As DataColumn
            Get
                Return dcX816_AC3_AccData
            End Get
        End Property

        Public ReadOnly Property X816_AC3_AccNumColumn() As DataColumn
            Get
                Return dcX816_AC3_AccNum
            End Get
        End Property

        Public ReadOnly Property X816_AC3_AccCodProColumn() As DataColumn
            Get
                Return dcX816_AC3_AccCodPro
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count, which also counts rows marked deleted until their changes are
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(0) returns the first row already typed; an index outside 0 to
        ''' Count - 1 throws from Rows, and the cast holds for rows this table built through
        ''' NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As X816ACPEntiRow
            Get
                Return CType(Me.Rows(index), X816ACPEntiRow)
            End Get
        End Property

        ''' <summary>
        ''' The copy is a new instance whose column fields are not yet bound. Without InitVars,
        ''' every typed property on bridator rows would look up a Nothing column.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As X816ACPEntiDataTable
            ' The base Clone copies the schema but no rows, so the returned table starts with
            ' Count 0.
            cln = CType(MyBase.Clone, X816ACPEntiDataTable)
            ' Binds the copy's fields to the copy's own columns, so bridator rows never read or write
            ' the columns of the source table.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast succeeds; the row has this table's
        ''' columns but stays detached until AddX816ACPEntiRow, and its setters can be used before
        ''' it is added.
        ''' </summary>
        Public Function NewX816ACPEntiRow() As X816ACPEntiRow
            Return CType(Me.NewRow, X816ACPEntiRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright, rather than leaving it marked
        ''' Deleted as Row.Delete would.
        ''' </summary>
        Public Sub RemoveX816ACPEntiRow(ByVal row As X816ACPEntiRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' A row created by a different table or already in this one is rejected by Rows.Add, so
        ''' rows meant for this table should come from NewX816ACPEntiRow on this same instance.
        ''' </summary>
        Public Sub AddX816ACPEntiRow(ByVal row As X816ACPEntiRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows untyped, so a For Each loop must declare its variable as X816ACPEntiRow
        ''' to reach the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Called by the framework whenever this table makes a row, including NewRow and loads, so
        ''' its rows are X816ACPEntiRow instances; Item and NewX816ACPEntiRow depend on this for
        ''' their casts.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New X816ACPEntiRow(builder)
        End Function

        ''' <summary>
        ''' Gives the framework the row type it uses for typed row arrays, such as the result of
        ''' Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X816ACPEntiRow)
        End Function

        ''' <summary>
        ''' Reads metadata stored on the column, not on any row; the value is converted to Integer,
        ''' so a missing key, which yields Nothing, reads as 0, and a non-numeric value throws.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtTipoCampoOrg")
            End Get
        End Property

        ''' <summary>
        ''' Same lookup as ExtTipoCampoOrg under its own key; the column passed in may belong to any
        ''' table, since only its ExtendedProperties are read.
        ''' </summary>
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtLenCampoOrg")
            End Get
        End Property

        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtLenDec")
            End Get
        End Property

        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtTipoValidita")
            End Get
        End Property

        ''' <summary>
        ''' A fixed 157, returned whatever columns or rows the table holds.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 157
            End Get
        End Property

        ''' <summary>
        ''' A column without this key yields Nothing rather than an empty string.
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return dc.ExtendedProperties("ExtDescrizioneOrg")
            End Get
        End Property

    End Class

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger pass over these property bodies when stepping into a
    ''' row property.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class X816ACPEntiRow
        Inherits DataRow

        ''' <summary>
        ''' Typed as X816ACPEntiDataTable so that each property reaches the column accessors without
        ''' casting Me.Table on every call.
        ''' </summary>
        Private dtX816ACPEnti As X816ACPEntiDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The owning table is cached once at construction, so every property resolves bridator
            ' column through that table's fields.
            Me.dtX816ACPEnti = CType(Me.Table, X816ACPEntiDataTable)
        End Sub

        Public Property X816_DB7602023TCO() As String
            Get
                ' Reading DBNull as String throws InvalidCastException, which is caught to return
                ' "", so a null column and an empty one read alike; other exceptions, such as
                ' reading a deleted row, still propagate.
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_DB7602023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_DB7602023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX816ACPEnti.X816_DB7602023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property

        Public Property X816_FLAG() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' In Visual Basic a Nothing string also equals "", so Nothing and "" both store
                ' DBNull rather than an empty string.
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most the first character, and a shorter value is stored
                    ' unchanged; "AB" is stored as "A".
                    Me(Me.dtX816ACPEnti.X816_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X816_Chiave() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' "ABC" is stored as "AB"; the getter returns what was stored, not the
                    ' original input.
                    Me(Me.dtX816ACPEnti.X816_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X816_CodFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_CodFisColumn) = System.Convert.DBNull
                Else
                    ' For example, a 16-character fiscal code keeps only bridator first 11 characters,
                    ' because the limit is 11 and not the 16 used by X816_CodFisC.
                    Me(Me.dtX816ACPEnti.X816_CodFisColumn) = Left(Value, 11)
                End If
            End Set
        End Property

        Public Property X816_SubIns() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_SubInsColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX816ACPEnti.X816_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X816_IniPer() As Date
            Get
                Try
                    ' DBNull cannot be cast to Date, so a null column returns New Date(0),
                    ' midnight of 1 January of year 1, which is the same value the setter treats
                    ' as empty.
                    Return CType(Me(Me.dtX816ACPEnti.X816_IniPerColumn), Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal Value As Date)
                ' Only an exact match with zero ticks counts as empty; any other date, even one
                ' hour later, is stored as given, time of day included.
                If Value = New Date(0) Then
                    Me(Me.dtX816ACPEnti.X816_IniPerColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX816ACPEnti.X816_IniPerColumn) = Value
                End If
            End Set
        End Property

        Public Property X816_FinPer() As Date
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_FinPerColumn), Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal Value As Date)
                ' Same zero-tick rule as X816_IniPer; the two period bounds are set independently
                ' of each other.
                If Value = New Date(0) Then
                    Me(Me.dtX816ACPEnti.X816_FinPerColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX816ACPEnti.X816_FinPerColumn) = Value
                End If
            End Set
        End Property

        Public Property X816_Simulazione() As Boolean
            Get
                Try
                    ' DBNull cannot be cast to Boolean either, so a null column reads as False
                    ' through the caught exception.
                    Return CType(Me(Me.dtX816ACPEnti.X816_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' False is stored as DBNull, so the column only ever holds True or null, and both
                ' False and null read back as False.
                If Value = False Then
                    Me(Me.dtX816ACPEnti.X816_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX816ACPEnti.X816_SimulazioneColumn) = Value
                End If
            End Set
        End Property

        Public Property X816_TipoDich() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_TipoDichColumn) = System.Convert.DBNull
                Else
                    ' Keeps only the first character, as X816_FLAG and X816_SubIns do.
                    Me(Me.dtX816ACPEnti.X816_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X816_CodFisC() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_CodFisCColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_CodFisCColumn) = System.Convert.DBNull
                Else
                    ' A 20-character input keeps its first 16, and an input of 16 characters or
                    ' fewer is stored whole.
                    Me(Me.dtX816ACPEnti.X816_CodFisCColumn) = Left(Value, 16)
                End If
            End Set
        End Property

        Public Property X816_Denominazione() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_DenominazioneColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_DenominazioneColumn) = System.Convert.DBNull
                Else
                    ' For example, a 55-character name is stored as bridator first 40 characters.
                    Me(Me.dtX816ACPEnti.X816_DenominazioneColumn) = Left(Value, 40)
                End If
            End Set
        End Property

        Public Property X816_AC2_CodCom() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_AC2_CodComColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_AC2_CodComColumn) = System.Convert.DBNull
                Else
                    ' "A123X" becomes "A123", while a three-character code is stored as is.
                    Me(Me.dtX816ACPEnti.X816_AC2_CodComColumn) = Left(Value, 4)
                End If
            End Set
        End Property

        Public Property X816_AC2_Comune() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_AC2_ComuneColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_AC2_ComuneColumn) = System.Convert.DBNull
                Else
                    ' A 30-character name keeps its first 24 characters.
                    Me(Me.dtX816ACPEnti.X816_AC2_ComuneColumn) = Left(Value, 24)
                End If
            End Set
        End Property

        Public Property X816_AC2_TerUrb() As Decimal
            Get
                Try
                    ' A null column reads as 0 through the caught cast exception.
                    Return CType(Me(Me.dtX816ACPEnti.X816_AC2_TerUrbColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero is stored as DBNull, so zero and absent cannot be told apart after a round
                ' trip; negative values are stored as given.
                If Value = 0 Then
                    Me(Me.dtX816ACPEnti.X816_AC2_TerUrbColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX816ACPEnti.X816_AC2_TerUrbColumn) = Value
                End If
            End Set
        End Property

        Public Property X816_AC2_UrbCom() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_AC2_UrbComColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_AC2_UrbComColumn) = System.Convert.DBNull
                Else
                    ' Three characters at most, so "ABCD" is stored as "ABC".
                    Me(Me.dtX816ACPEnti.X816_AC2_UrbComColumn) = Left(Value, 3)
                End If
            End Set
        End Property

        Public Property X816_AC2_Foglio() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_AC2_FoglioColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_AC2_FoglioColumn) = System.Convert.DBNull
                Else
                    ' The value is kept as text, so leading zeros such as those in "0012" survive,
                    ' while "00123" is stored as "0012".
                    Me(Me.dtX816ACPEnti.X816_AC2_FoglioColumn) = Left(Value, 4)
                End If
            End Set
        End Property

        Public Property X816_AC2_PartC1() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_AC2_PartC1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_AC2_PartC1Column) = System.Convert.DBNull
                Else
                    ' The limit of 5 is one more than X816_AC2_PartC2, so "123456" is stored as
                    ' "12345" here but as "1234" there.
                    Me(Me.dtX816ACPEnti.X816_AC2_PartC1Column) = Left(Value, 5)
                End If
            End Set
        End Property

        Public Property X816_AC2_PartC2() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_AC2_PartC2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_AC2_PartC2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX816ACPEnti.X816_AC2_PartC2Column) = Left(Value, 4)
                End If
            End Set
        End Property

        Public Property X816_AC2_SubAlt() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_AC2_SubAltColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_AC2_SubAltColumn) = System.Convert.DBNull
                Else
                    ' Four characters at most, the same limit as X816_AC2_Foglio and
                    ' X816_AC2_PartC2.
                    Me(Me.dtX816ACPEnti.X816_AC2_SubAltColumn) = Left(Value, 4)
                End If
            End Set
        End Property

        Public Property X816_AC3_AccData() As Date
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_AC3_AccDataColumn), Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal Value As Date)
                ' Same zero-tick rule as the period dates, so New Date(0) clears the column.
                If Value = New Date(0) Then
                    Me(Me.dtX816ACPEnti.X816_AC3_AccDataColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX816ACPEnti.X816_AC3_AccDataColumn) = Value
                End If
            End Set
        End Property

        Public Property X816_AC3_AccNum() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_AC3_AccNumColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_AC3_AccNumColumn) = System.Convert.DBNull
                Else
                    ' Stored as text of at most 9 characters, so "1234567890" is kept as
                    ' "123456789".
                    Me(Me.dtX816ACPEnti.X816_AC3_AccNumColumn) = Left(Value, 9)
                End If
            End Set
        End Property

        Public Property X816_AC3_AccCodPro() As String
            Get
                Try
                    Return CType(Me(Me.dtX816ACPEnti.X816_AC3_AccCodProColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX816ACPEnti.X816_AC3_AccCodProColumn) = System.Convert.DBNull
                Else
                    ' Two characters at most, so "XYZ" is stored as "XY".
                    Me(Me.dtX816ACPEnti.X816_AC3_AccCodProColumn) = Left(Value, 2)
                End If
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X817ACFEntiDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Twenty fields, each bound by InitVars to the column whose name matches the field name
        ''' without its dc prefix.
        ''' </summary>
        Private dcX817_DB7602023TCO As DataColumn
        Private dcX817_FLAG As DataColumn
        Private dcX817_Chiave As DataColumn
        Private dcX817_CodFis As DataColumn
        Private dcX817_SubIns As DataColumn
        Private dcX817_IniPer As DataColumn
        Private dcX817_FinPer As DataColumn
        Private dcX817_Simulazione As DataColumn
        Private dcX817_TipoDich As DataColumn
        Private dcX817_CodFisC As DataColumn
        Private dcX817_CodFisF As DataColumn
        Private dcX817_Cognome As DataColumn
        Private dcX817_Nome As DataColumn
        Private dcX817_Sesso As DataColumn
        Private dcX817_DatNas As DataColumn
        Private dcX817_CodComNas As DataColumn
        Private dcX817_ComNas As DataColumn
        Private dcX817_ProNas As DataColumn
        Private dcX817_ImpAcq As DataColumn
        Private dcX817_CodEst As DataColumn
        ''' <summary>
        ''' Names the table, runs InitClass, and only then sets NomeDatabase to an empty string and
        ''' OrdineAggiornamento to 0.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X817ACFEnti")
            Call InitClass()
            NomeDatabase = ""
            OrdineAggiornamento = 0
        End Sub
        ''' <summary>
        ''' Copies only the TableName of the given table; no columns are created and InitVars is not
        ''' called here, so every column field stays Nothing until columns exist and InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = ""
            OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Looks up each column by bridator exact name. A name not present in Columns leaves the field
        ''' Nothing, and a row property using that field then fails. It must run after the columns
        ''' exist and again after any clone.
        ''' </summary>
        Friend Sub InitVars()
            ' Columns lookups by name ignore case unless two columns differ only in case, so a
            ' change in the case of a name alone still binds.
            dcX817_DB7602023TCO = Me.Columns("X817_DB7602023TCO")
            dcX817_FLAG = Me.Columns("X817_FLAG")
            dcX817_Chiave = Me.Columns("X817_Chiave")
            dcX817_CodFis = Me.Columns("X817_CodFis")
            dcX817_SubIns = Me.Columns("X817_SubIns")
            dcX817_IniPer = Me.Columns("X817_IniPer")
            dcX817_FinPer = Me.Columns("X817_FinPer")
            dcX817_Simulazione = Me.Columns("X817_Simulazione")
            dcX817_TipoDich = Me.Columns("X817_TipoDich")
            dcX817_CodFisC = Me.Columns("X817_CodFisC")
            dcX817_CodFisF = Me.Columns("X817_CodFisF")
            dcX817_Cognome = Me.Columns("X817_Cognome")
            dcX817_Nome = Me.Columns("X817_Nome")
            dcX817_Sesso = Me.Columns("X817_Sesso")
            dcX817_DatNas = Me.Columns("X817_DatNas")
            dcX817_CodComNas = Me.Columns("X817_CodComNas")
            dcX817_ComNas = Me.Columns("X817_ComNas")
            dcX817_ProNas = Me.Columns("X817_ProNas")
            dcX817_ImpAcq = Me.Columns("X817_ImpAcq")
            dcX817_CodEst = Me.Columns("X817_CodEst")
        End Sub

    End Class
End Class
