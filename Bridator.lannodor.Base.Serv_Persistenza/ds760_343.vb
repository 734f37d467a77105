' Defines a typed DataSet that holds one table, "760_343", with 17 columns, a five-column primary
' key, and a row class with typed properties. The DataSet constructor calls InitClass, which
' creates the table, and the table's own InitClass builds its columns and key. The deserialization
' path instead rebuilds the table from an XML schema and then calls InitVars to bind the cached
' column fields by name. Rows made through the table's factory come back as _760_343Row, and each
' row property reads and writes its value through base-class helpers, passing the column value and
' the column name. The cached column fields go stale whenever the column objects are replaced, as
' in deserialization and cloning, so InitVars must run after each of those.
Imports System.Data.SqlClient

''' <summary>
''' The DataSet holds a single typed table and keeps a direct reference to it in dt760_343, so
''' callers can reach the table without a lookup by name.
''' </summary>
<Serializable(),System.Diagnostics.DebuggerStepThrough()> Public Class ds760_343
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' This field is set by InitClass or InitVars, and the _760_343 property returns it; it is
    ''' Nothing when a deserialized schema contained no table named 760_343.
    ''' </summary>
    Private dt760_343 As _760_343DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor, used when the DataSet is rebuilt from a serialization stream;
    ''' the schema stored under "XmlSchema" decides whether the table is rebuilt from it or created
    ''' afresh.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is added only if the schema names it, so the typed wrapper exists
            ' before Merge copies the rows into it.
            If Not (ds.Tables("760_343") Is Nothing) Then
                Me.Tables.Add(New _760_343DataTable(ds.Tables("760_343")))
            End If
            ' Name and constraint enforcement are copied from the schema DataSet, so the rebuilt
            ' instance behaves like the one that was serialized.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge brings in the columns and rows for the table added just above, because that
            ' constructor creates no columns of bridator own. InitVars must run after this, or the
            ' column fields would be Nothing.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            ' With no stored schema, the table and its columns are built from code, exactly as in
            ' the default constructor.
            InitClass()
        End If
        ' Restores the serialized row data into the tables, which by now exist on both paths.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the typed table field and then the table's column fields, looking each up by name;
    ''' call it after any step that replaces the table or its columns.
    ''' </summary>
    Friend Sub InitVars()
        dt760_343 = CType(Me.Tables("760_343"), _760_343DataTable)

        ' The table may be missing after deserialization, and in that case the column fields are
        ' left unbound.
        If Not (dt760_343 Is Nothing) Then
            dt760_343.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema from scratch: it adds the table, whose own constructor creates all the
    ''' columns and the primary key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_343"
        ' With EnforceConstraints set to True, the unique key on the table is checked each time a
        ' row is added or changed.
        Me.EnforceConstraints = True

        dt760_343 = New _760_343DataTable()
        Me.Tables.Add(dt760_343)

    End Sub

    ''' <summary>
    ''' Returning False keeps DataSet from persisting the Tables property on its own, since the
    ''' typed constructors rebuild the tables themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False for Relations matches the schema, which defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype; a table of a derived type
    ''' does not match.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim obj As DataTable
        For Each obj In Me.Tables
            ' Object.Equals on the two Type objects compares exact types, so a check against a
            ' base type such as DataTableBase finds nothing.
            If Object.Equals(obj.GetType, objtype) Then
                Return obj
            End If
        Next
        ' Reached when no table has the requested type.
        Return Nothing
    End Function

    Public ReadOnly Property _760_343() As _760_343DataTable
        Get
            Return dt760_343
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new ds760_343, and InitVars then points the typed
    ''' field at the clone's own table instead of leaving it tied to this one.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_343 = CType(MyBase.Clone, ds760_343)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for section 760_343. Bridator rows are keyed on five columns, and it carries the
    ''' metadata used to route them to the yearly database.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_343DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached column references, filled by InitClass when the columns are created or by
        ''' InitVars when they are looked up by name; the Column properties and the row accessors
        ''' read them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM1c1 As DataColumn
        Private dcM1c2 As DataColumn
        Private dcM1c3 As DataColumn
        Private dcM1c4 As DataColumn
        Private dcM1c5 As DataColumn
        Private dcM1c6 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Constructor used when the schema is built in code: it creates all the columns and then
        ''' sets the base-class settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_343")
            InitClass()

            ' These five base-class settings are written the same way in both constructors, and
            ' they must be kept identical in both so a table gets the same settings whichever way
            ' it is built.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Constructor used during deserialization; it takes only the name from the source table
        ''' and creates no columns, so the column fields stay Nothing until InitVars runs after the
        ''' merge.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Each lookup yields Nothing if the column name is absent, and a row property on such a
        ''' column would then fail when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_M = MyBase.Columns("Calc_M")
            dcM1c1 = MyBase.Columns("M1c1")
            dcM1c2 = MyBase.Columns("M1c2")
            dcM1c3 = MyBase.Columns("M1c3")
            dcM1c4 = MyBase.Columns("M1c4")
            dcM1c5 = MyBase.Columns("M1c5")
            dcM1c6 = MyBase.Columns("M1c6")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' Each string column gets a MaxLength, so the table rejects a longer value; for
            ' example "AB" in FLAG, whose limit is 1, is refused.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property marks the three key columns on the column objects; the
            ' enforced key itself is the constraint built at the end of InitClass.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Calc_M is stored as Int16, and its row setter accepts only the values 0 and 1.
            dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_M)
            dcM1c1 = New DataColumn("M1c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM1c1.MaxLength = 1
            MyBase.Columns.Add(dcM1c1)
            dcM1c2 = New DataColumn("M1c2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM1c2.MaxLength = 3
            MyBase.Columns.Add(dcM1c2)
            dcM1c3 = New DataColumn("M1c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM1c3)
            dcM1c4 = New DataColumn("M1c4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM1c4)
            dcM1c5 = New DataColumn("M1c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM1c5)
            dcM1c6 = New DataColumn("M1c6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM1c6.MaxLength = 1
            MyBase.Columns.Add(dcM1c6)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity numbers rows locally: with seed 1 and step 1, the first new row gets 1,
            ' the second 2, and so on, so it can serve as part of the key before the row is saved.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic allows no DBNull and has no default, so it must be set before the row is
            ' added; otherwise the add fails with a null-value error.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True makes this unique constraint the table's primary key, which is what
            ' lets Rows.Find in FindByKey work; two rows that share all five values are rejected
            ' while constraints are enforced.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_343", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return dcCalc_M
            End Get
        End Property

        Public ReadOnly Property M1c1Column() As DataColumn
            Get
                Return dcM1c1
            End Get
        End Property

        Public ReadOnly Property M1c2Column() As DataColumn
            Get
                Return dcM1c2
            End Get
        End Property

        Public ReadOnly Property M1c3Column() As DataColumn
            Get
                Return dcM1c3
            End Get
        End Property

        Public ReadOnly Property M1c4Column() As DataColumn
            Get
                Return dcM1c4
            End Get
        End Property

        Public ReadOnly Property M1c5Column() As DataColumn
            Get
                Return dcM1c5
            End Get
        End Property

        Public ReadOnly Property M1c6Column() As DataColumn
            Get
                Return dcM1c6
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' This count comes from the Rows collection, so it includes rows marked Deleted that have
        ''' not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position; an index outside 0 to Count minus 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_343Row
            Get
                Return CType(Me.Rows(index), _760_343Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_343DataTable = CType(MyBase.Clone, _760_343DataTable)
            ' Rebinds the column fields by name on the clone, since bridator columns are new objects.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds; the new row is
        ''' detached until Add_760_343Row is called.
        ''' </summary>
        Public Function New_760_343Row() As _760_343Row
            Return CType(Me.NewRow, _760_343Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so the change tracking of a later save does not see it as a deletion.
        ''' </summary>
        Public Sub Remove_760_343Row(ByVal row As _760_343Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key and non-null columns; Sys_Identity receives its next auto
        ''' value if it was not set.
        ''' </summary>
        Public Sub Add_760_343Row(ByVal row As _760_343Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection, so For Each over the table yields each row, including
        ''' Deleted ones.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The DataTable calls this override whenever it makes a row, so every row in this table is
        ''' a _760_343Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_343Row(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable which row type to use when it creates typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_343Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the order of the key columns in the constraint; Rows.Find returns
        ''' Nothing when no row has all five values.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _760_343Row
            Return Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity})
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_343Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Cached owning table, taken once at construction; the row properties use it to reach the
        ''' column objects.
        ''' </summary>
        Private dt760_343 As _760_343DataTable

        ''' <summary>
        ''' Called only from NewRowFromBuilder, and by then Me.Table is already the typed table, so
        ''' the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_343 = CType(Me.Table, _760_343DataTable)
        End Sub

        ''' <summary>
        ''' Each property passes both the current cell value and the column name to the base
        ''' helpers, and the setter goes through SetField and never writes the cell directly.
        ''' </summary>
        Public Property FLAG() As String

            Get
                Return Me.GetFieldString(Me(dt760_343.FLAGColumn), dt760_343.FLAGColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dt760_343.FLAGColumn), value, dt760_343.FLAGColumn.ColumnName)

            End Set
        End Property

        Public Property DatVar() As String

            Get
                Return Me.GetFieldString(Me(dt760_343.DatVarColumn), dt760_343.DatVarColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dt760_343.DatVarColumn), value, dt760_343.DatVarColumn.ColumnName)

            End Set
        End Property

        Public Property OraVar() As String

            Get
                Return Me.GetFieldString(Me(dt760_343.OraVarColumn), dt760_343.OraVarColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dt760_343.OraVarColumn), value, dt760_343.OraVarColumn.ColumnName)

            End Set
        End Property

        Public Property FlagEdit() As String

            Get
                Return Me.GetFieldString(Me(dt760_343.FlagEditColumn), dt760_343.FlagEditColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dt760_343.FlagEditColumn), value, dt760_343.FlagEditColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadreDic() As String

            Get
                Return Me.GetFieldString(Me(dt760_343.ChiavePadreDicColumn), dt760_343.ChiavePadreDicColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dt760_343.ChiavePadreDicColumn), value, dt760_343.ChiavePadreDicColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadreCustom() As String

            Get
                Return Me.GetFieldString(Me(dt760_343.ChiavePadreCustomColumn), dt760_343.ChiavePadreCustomColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dt760_343.ChiavePadreCustomColumn), value, dt760_343.ChiavePadreCustomColumn.ColumnName)

            End Set
        End Property

        Public Property ChiaveCustom() As String

            Get
                Return Me.GetFieldString(Me(dt760_343.ChiaveCustomColumn), dt760_343.ChiaveCustomColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dt760_343.ChiaveCustomColumn), value, dt760_343.ChiaveCustomColumn.ColumnName)

            End Set
        End Property

        Public Property Calc_M() As System.Int16

            Get
                Return Me.GetFieldShort(Me(dt760_343.Calc_MColumn), dt760_343.Calc_MColumn.ColumnName)

            End Get
            Set(ByVal value As System.Int16)
                ' The value's text is searched for inside "0|1", so only the strings "0" and "1"
                ' match; for example 2 gives "2", which is not found, and -1 gives "-1", which is
                ' not found either.
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value shows a message box and leaves the field unchanged, with no
                    ' exception for the caller to catch.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 760_343", value.ToString))
                    Exit Property
                End If

                Me.SetField(Me(dt760_343.Calc_MColumn), value, dt760_343.Calc_MColumn.ColumnName)

            End Set
        End Property

        Public Property M1c1() As String

            Get
                Return Me.GetFieldString(Me(dt760_343.M1c1Column), dt760_343.M1c1Column.ColumnName)

            End Get
            Set(ByVal value As String)
                ' The allowed list is a single space and the letters A to H, checked by exact
                ' match after splitting on "|"; Nothing skips the check and is passed straight to
                ' SetField.
                If value IsNot Nothing AndAlso Not " |A|B|C|D|E|F|G|H".Split("|"c).Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M1c1 della tabella 760_343", value.ToString))
                    Exit Property
                End If

                Me.SetField(Me(dt760_343.M1c1Column), value, dt760_343.M1c1Column.ColumnName)

            End Set
        End Property

        Public Property M1c2() As String

            Get
                Return Me.GetFieldString(Me(dt760_343.M1c2Column), dt760_343.M1c2Column.ColumnName)

            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dt760_343.M1c2Column), value, dt760_343.M1c2Column.ColumnName)

            End Set
        End Property

        Public Property M1c3() As System.Int64

            Get
                Return Me.GetFieldlong(Me(dt760_343.M1c3Column), dt760_343.M1c3Column.ColumnName)

            End Get
            Set(ByVal value As System.Int64)

                Me.SetField(Me(dt760_343.M1c3Column), value, dt760_343.M1c3Column.ColumnName)

            End Set
        End Property
        ''' <summary>
        ''' This overload reads the same column but passes bolNegative on to the base getter; it has
        ''' no setter.
        ''' </summary>
        Public ReadOnly Property M1c3(ByVal bolNegative As Boolean) As System.Int64

            Get
                Return Me.GetFieldlong(Me(dt760_343.M1c3Column), dt760_343.M1c3Column.ColumnName, bolNegative)

            End Get
        End Property

        Public Property M1c4() As System.Decimal

            Get
                Return Me.GetFieldDec(Me(dt760_343.M1c4Column), dt760_343.M1c4Column.ColumnName)

            End Get
            Set(ByVal value As System.Decimal)

                Me.SetField(Me(dt760_343.M1c4Column), value, dt760_343.M1c4Column.ColumnName)

            End Set
        End Property
        ''' <summary>
        ''' This is the decimal counterpart of the overload above and forwards bolNegative to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property M1c4(ByVal bolNegative As Boolean) As System.Decimal

            Get
                Return Me.GetFieldDec(Me(dt760_343.M1c4Column), dt760_343.M1c4Column.ColumnName, bolNegative)

            End Get
        End Property

        Public Property M1c5() As System.Int64

            Get
                Return Me.GetFieldlong(Me(dt760_343.M1c5Column), dt760_343.M1c5Column.ColumnName)

            End Get
            Set(ByVal value As System.Int64)

                Me.SetField(Me(dt760_343.M1c5Column), value, dt760_343.M1c5Column.ColumnName)

            End Set
        End Property
        ''' <summary>
        ''' This form works like the M1c3 overload, reading M1c5 with the extra flag passed through.
        ''' </summary>
        Public ReadOnly Property M1c5(ByVal bolNegative As Boolean) As System.Int64

            Get
                Return Me.GetFieldlong(Me(dt760_343.M1c5Column), dt760_343.M1c5Column.ColumnName, bolNegative)

            End Get
        End Property

        Public Property M1c6() As String

            Get
                Return Me.GetFieldString(Me(dt760_343.M1c6Column), dt760_343.M1c6Column.ColumnName)

            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dt760_343.M1c6Column), value, dt760_343.M1c6Column.ColumnName)

            End Set
        End Property

        Public Property Sys_NumArc() As String

            Get
                Return Me.GetFieldString(Me(dt760_343.Sys_NumArcColumn), dt760_343.Sys_NumArcColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                Me.SetField(Me(dt760_343.Sys_NumArcColumn), value, dt760_343.Sys_NumArcColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Writing this column changes part of the primary key, and the key is still enforced on
        ''' the new value, so it must not match another row's full key.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32

            Get
                Return Me.GetFieldInt(Me(dt760_343.Sys_IdentityColumn), dt760_343.Sys_IdentityColumn.ColumnName)

            End Get
            Set(ByVal value As System.Int32)

                Me.SetField(Me(dt760_343.Sys_IdentityColumn), value, dt760_343.Sys_IdentityColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' The column rejects DBNull, so any value written here must be a real integer.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32

            Get
                Return Me.GetFieldInt(Me(dt760_343.Sys_NumDicColumn), dt760_343.Sys_NumDicColumn.ColumnName)

            End Get
            Set(ByVal value As System.Int32)

                Me.SetField(Me(dt760_343.Sys_NumDicColumn), value, dt760_343.Sys_NumDicColumn.ColumnName)

            End Set
        End Property

    End Class
End Class
