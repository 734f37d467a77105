' Defines two typed tables inside a typed data set, each tied to a fixed set of named columns. The
' first table creates, adds, removes and enumerates its own row type, and reads per-column
' settings kept in each column's ExtendedProperties. Its rows keep a typed reference to their
' table and expose one property per column: empty strings and default dates become DBNull when
' written, strings are cut to a fixed length, and DBNull reads back as an empty or default value.
' The second table caches its column objects in fields that InitVars fills by name, so InitVars
' must run once the columns exist and before those fields are used.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X814ACPSocDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies the schema into a new instance. That instance's cached column
            ' fields are not yet bound to bridator own columns, so InitVars re-reads them by name
            ' before the clone is used.
            Dim cln As X814ACPSocDataTable = CType(MyBase.Clone, X814ACPSocDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow calls NewRowFromBuilder below, so the cast to the typed row always succeeds. The
        ''' new row takes the table's schema but stays detached until AddX814ACPSocRow is called, so
        ''' filling it has no effect on Rows yet.
        ''' </summary>
        Public Function NewX814ACPSocRow() As X814ACPSocRow
            Return CType(NewRow, X814ACPSocRow)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row from the collection at once instead of marking it Deleted, so
        ''' no pending deletion is left behind for a later update. Use the row's Delete method when
        ''' the change has to be recorded.
        ''' </summary>
        Public Sub RemoveX814ACPSocRow(ByVal row As X814ACPSocRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add raises an ArgumentException if the row already belongs to this table or to
        ''' another table. Column constraints are checked at this point, not when the row was
        ''' created.
        ''' </summary>
        Public Sub AddX814ACPSocRow(ByVal row As X814ACPSocRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly, so For Each over the table yields the same rows in the same
        ''' order as Rows. Each item is typed as Object, but it can be cast to X814ACPSocRow because
        ''' every row is built by NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, including NewRow and rows loaded into the
        ''' table, which makes X814ACPSocRow the concrete type of all rows here.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New X814ACPSocRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the DataTable base, which uses it when it needs arrays of
        ''' rows, so typed row arrays match the rows actually built.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X814ACPSocRow)
        End Function

        ''' <summary>
        ''' Reads the value stored under this key in the column's ExtendedProperties. A key that was
        ''' never set gives Nothing, and CInt(Nothing) is 0, so an unset property reads as 0 rather
        ''' than failing. A value that cannot be converted to Integer raises an InvalidCastException
        ''' to the caller.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoCampoOrg"))
            End Get
        End Property

        ''' <summary>
        ''' Follows the same lookup rule as ExtTipoCampoOrg: the property of the column passed in is
        ''' read, and an unset key gives 0.
        ''' </summary>
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
            End Get
        End Property

        ''' <summary>
        ''' Reads only the column passed in. The value comes from whatever was stored in that
        ''' column's ExtendedProperties and is not compared with the string cut lengths used by the
        ''' row setters.
        ''' </summary>
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenDec"))
            End Get
        End Property

        ''' <summary>
        ''' Same lookup and conversion as the other Ext readers, so an unset entry gives 0.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoValidita"))
            End Get
        End Property

        ''' <summary>
        ''' Returns the constant 157 no matter how many columns or rows the table holds and no
        ''' matter what the columns' extended properties say.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 157
            End Get
        End Property

        ''' <summary>
        ''' CStr keeps Nothing as Nothing, so a column without this entry gives Nothing here, not an
        ''' empty string, unlike the Integer readers, which give 0.
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return CStr(dc.ExtendedProperties("ExtDescrizioneOrg"))
            End Get
        End Property

    End Class

    ''' <summary>
    ''' The debugger steps over the members of this class, so breakpoints are needed to stop inside
    ''' the row accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class X814ACPSocRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Set once in the constructor and never changed. Every property reads its column object
        ''' from this table, so the row has to come from an X814ACPSocDataTable.
        ''' </summary>
        Private dtX814ACPSoc As X814ACPSocDataTable

        ''' <summary>
        ''' A row is built by bridator table's NewRow. It keeps a typed reference to that table so every
        ''' accessor can reach the cached column fields.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtX814ACPSoc = CType(Me.Table, X814ACPSocDataTable)
        End Sub

        Public Property X814_DB7602023TCO() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_DB7602023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' In Visual Basic, a Nothing string compares equal to "", so both Nothing and ""
                ' are written as DBNull.
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_DB7602023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_DB7602023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property
        Public Property X814_FLAG() As String
            Get
                ' Reading DBNull as String raises an InvalidCastException, which is caught here,
                ' so a null cell reads as "". Writing "" and reading it back therefore also gives
                ' "".
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' An empty value clears the cell to DBNull instead of storing an empty string.
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Keeps only the first character, for example "SX" is stored as "S". A
                    ' one-character value is stored unchanged.
                    Me(Me.dtX814ACPSoc.X814_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Holds at most two characters. For example "ABC" becomes "AB", and "A" is kept as "A"
        ''' with no padding.
        ''' </summary>
        Public Property X814_Chiave() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_ChiaveColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property
        Public Property X814_CodFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_CodFisColumn) = System.Convert.DBNull
                Else
                    ' Longer text is cut to the field length, and shorter text is kept whole. For
                    ' example, a 13-character value keeps bridator first 11 characters. No padding is
                    ' added.
                    Me(Me.dtX814ACPSoc.X814_CodFisColumn) = Left(Value, 11)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Like the other one-character fields, a longer input keeps only its first character, and
        ''' no error is raised.
        ''' </summary>
        Public Property X814_SubIns() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_SubInsColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The default Date (year 1, midnight) stands for "no value". Writing it stores DBNull, and
        ''' reading DBNull returns it again through the caught cast, so the two values round-trip as
        ''' one.
        ''' </summary>
        Public Property X814_IniPer() As Date
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_IniPerColumn), Date)
                Catch e As InvalidCastException
                    Return New Date
                End Try
            End Get
            Set(ByVal Value As Date)
                ' Compares the whole value, time included, so only the exact default Date is
                ' treated as empty. A date with only a time part set is stored as it is.
                If (Value = New Date) Then
                    Me(Me.dtX814ACPSoc.X814_IniPerColumn) = System.Convert.DBNull
                Else
                    ' Any other date is stored unchanged, including bridator time part.
                    Me(Me.dtX814ACPSoc.X814_IniPerColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the same default-Date rule as X814_IniPer. Each of the two dates is stored on its
        ''' own, and no order between them is checked here.
        ''' </summary>
        Public Property X814_FinPer() As Date
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_FinPerColumn), Date)
                Catch e As InvalidCastException
                    Return New Date
                End Try
            End Get
            Set(ByVal Value As Date)
                If (Value = New Date) Then
                    Me(Me.dtX814ACPSoc.X814_FinPerColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_FinPerColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' A Boolean Nothing is False, so False is written as DBNull and, when read, DBNull turns
        ''' back into False through the caught cast. Only True is ever stored as an actual value.
        ''' </summary>
        Public Property X814_Simulazione() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' Value = Nothing is True only for False, so this branch runs for every False
                ' assignment.
                If (Value = Nothing) Then
                    Me(Me.dtX814ACPSoc.X814_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_SimulazioneColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' A single-character field: for example "XY" is stored as "X".
        ''' </summary>
        Public Property X814_TipoDich() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_TipoDichColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        Public Property X814_CodFisC() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_CodFisCColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_CodFisCColumn) = System.Convert.DBNull
                Else
                    ' This keeps at most 16 characters. A 20-character input loses bridator last 4
                    ' characters without any error.
                    Me(Me.dtX814ACPSoc.X814_CodFisCColumn) = Left(Value, 16)
                End If
            End Set
        End Property
        ''' <summary>
        ''' A name longer than 40 characters is cut without error. For example, a 45-character name
        ''' keeps its first 40 characters, and a shorter name is stored whole.
        ''' </summary>
        Public Property X814_Denominazione() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_DenominazioneColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_DenominazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_DenominazioneColumn) = Left(Value, 40)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The AC2 fields hold one cadastral reference. Each part is cut to bridator own length:
        ''' municipality code 4, municipality 24, sheet 4, parcel parts 5 and 4, sub-unit 4.
        ''' </summary>
        Public Property X814_AC2_CodCom() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_AC2_CodComColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_AC2_CodComColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_AC2_CodComColumn) = Left(Value, 4)
                End If
            End Set
        End Property
        Public Property X814_AC2_Comune() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_AC2_ComuneColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_AC2_ComuneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_AC2_ComuneColumn) = Left(Value, 24)
                End If
            End Set
        End Property
        ''' <summary>
        ''' A Decimal Nothing is 0, so writing 0 stores DBNull and reading DBNull gives 0 again. A
        ''' stored 0 cannot be told apart from an empty cell through this property.
        ''' </summary>
        Public Property X814_AC2_TerUrb() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_AC2_TerUrbColumn), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' True only when Value is exactly 0. A small nonzero amount such as 0.01 is stored
                ' as it is.
                If (Value = Nothing) Then
                    Me(Me.dtX814ACPSoc.X814_AC2_TerUrbColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_AC2_TerUrbColumn) = Value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Cut to three characters, for example "ABCD" becomes "ABC". This field has its own length
        ''' apart from the lengths listed for the other AC2 parts.
        ''' </summary>
        Public Property X814_AC2_UrbCom() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_AC2_UrbComColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_AC2_UrbComColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_AC2_UrbComColumn) = Left(Value, 3)
                End If
            End Set
        End Property
        Public Property X814_AC2_Foglio() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_AC2_FoglioColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_AC2_FoglioColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_AC2_FoglioColumn) = Left(Value, 4)
                End If
            End Set
        End Property
        ''' <summary>
        ''' For example "123456" is stored as "12345", and "12" stays "12" with no padding.
        ''' </summary>
        Public Property X814_AC2_PartC1() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_AC2_PartC1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_AC2_PartC1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_AC2_PartC1Column) = Left(Value, 5)
                End If
            End Set
        End Property
        Public Property X814_AC2_PartC2() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_AC2_PartC2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_AC2_PartC2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_AC2_PartC2Column) = Left(Value, 4)
                End If
            End Set
        End Property
        Public Property X814_AC2_SubAlt() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_AC2_SubAltColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_AC2_SubAltColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_AC2_SubAltColumn) = Left(Value, 4)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the same default-Date rule as the period dates: the default Date is stored as
        ''' DBNull and returned again when DBNull is read.
        ''' </summary>
        Public Property X814_AC3_AccData() As Date
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_AC3_AccDataColumn), Date)
                Catch e As InvalidCastException
                    Return New Date
                End Try
            End Get
            Set(ByVal Value As Date)
                If (Value = New Date) Then
                    Me(Me.dtX814ACPSoc.X814_AC3_AccDataColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814ACPSoc.X814_AC3_AccDataColumn) = Value
                End If
            End Set
        End Property
        Public Property X814_AC3_AccNum() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_AC3_AccNumColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_AC3_AccNumColumn) = System.Convert.DBNull
                Else
                    ' Keeps at most nine characters. For example, an 11-character number loses its
                    ' last two characters.
                    Me(Me.dtX814ACPSoc.X814_AC3_AccNumColumn) = Left(Value, 9)
                End If
            End Set
        End Property
        Public Property X814_AC3_AccCodPro() As String
            Get
                Try
                    Return CType(Me(Me.dtX814ACPSoc.X814_AC3_AccCodProColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX814ACPSoc.X814_AC3_AccCodProColumn) = System.Convert.DBNull
                Else
                    ' A two-character field: "ABC" is stored as "AB".
                    Me(Me.dtX814ACPSoc.X814_AC3_AccCodProColumn) = Left(Value, 2)
                End If
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X815ACFSocDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These twenty fields cache the table's column objects so that repeated lookups by name
        ''' are avoided. They stay Nothing until InitVars runs.
        ''' </summary>
        Private dcX815_DB7602023TCO As DataColumn
        Private dcX815_FLAG As DataColumn
        Private dcX815_Chiave As DataColumn
        Private dcX815_CodFis As DataColumn
        Private dcX815_SubIns As DataColumn
        Private dcX815_IniPer As DataColumn
        Private dcX815_FinPer As DataColumn
        Private dcX815_Simulazione As DataColumn
        Private dcX815_TipoDich As DataColumn
        Private dcX815_CodFisC As DataColumn
        Private dcX815_CodFisF As DataColumn
        Private dcX815_Cognome As DataColumn
        Private dcX815_Nome As DataColumn
        Private dcX815_Sesso As DataColumn
        Private dcX815_DatNas As DataColumn
        Private dcX815_CodComNas As DataColumn
        Private dcX815_ComNas As DataColumn
        Private dcX815_ProNas As DataColumn
        Private dcX815_ImpAcq As DataColumn
        Private dcX815_CodEst As DataColumn

        ''' <summary>
        ''' Builds the table under the fixed name "X815ACFSoc", runs InitClass, and only then sets
        ''' the two base properties, so those settings are applied after the column setup.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X815ACFSoc")
            InitClass()
            NomeDatabase = ""
            OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Takes only the name from the given table. This constructor copies no columns or rows and
        ''' does not call InitClass or InitVars, so the cached column fields stay Nothing until
        ''' InitVars is called.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = ""
            OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' The DataColumnCollection indexer returns Nothing for an unknown name. A renamed or
        ''' missing column leaves bridator field Nothing, and nothing fails until that field is used.
        ''' </summary>
        Friend Sub InitVars()
            ' A DataColumnCollection lookup by name ignores case when no two columns differ only
            ' by case, so the names here have to match the schema up to case.
            dcX815_DB7602023TCO = MyBase.Columns("X815_DB7602023TCO")
            dcX815_FLAG = MyBase.Columns("X815_FLAG")
            dcX815_Chiave = MyBase.Columns("X815_Chiave")
            dcX815_CodFis = MyBase.Columns("X815_CodFis")
            dcX815_SubIns = MyBase.Columns("X815_SubIns")
            dcX815_IniPer = MyBase.Columns("X815_IniPer")
            dcX815_FinPer = MyBase.Columns("X815_FinPer")
            dcX815_Simulazione = MyBase.Columns("X815_Simulazione")
            dcX815_TipoDich = MyBase.Columns("X815_TipoDich")
            dcX815_CodFisC = MyBase.Columns("X815_CodFisC")
            dcX815_CodFisF = MyBase.Columns("X815_CodFisF")
            dcX815_Cognome = MyBase.Columns("X815_Cognome")
            dcX815_Nome = MyBase.Columns("X815_Nome")
            dcX815_Sesso = MyBase.Columns("X815_Sesso")
            dcX815_DatNas = MyBase.Columns("X815_DatNas")
            dcX815_CodComNas = MyBase.Columns("X815_CodComNas")
            dcX815_ComNas = MyBase.Columns("X815_ComNas")
            dcX815_ProNas = MyBase.Columns("X815_ProNas")
            dcX815_ImpAcq = MyBase.Columns("X815_ImpAcq")
            dcX815_CodEst = MyBase.Columns("X815_CodEst")
        End Sub

    End Class

End Class
