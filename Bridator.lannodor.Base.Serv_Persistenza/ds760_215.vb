' Defines a typed DataSet that holds one table, "760_215", with fourteen columns, and a row class
' that reads and writes those columns through the base class field helpers. The table and its
' column fields can be set up in two ways. InitClass creates the columns, or InitVars looks up
' columns that already exist by name after Clone or deserialization. The five-column unique
' constraint is also the table's primary key, and FindByKey depends on it. Each typed row keeps a
' reference to its owning table and reaches every column through that table's cached column
' fields.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_215
Inherits DataSetBase
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_215DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references used by the row accessors. InitClass fills them by creating the
        ''' columns, and InitVars fills them by looking them up by name, so they are Nothing until
        ''' one of the two has run.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodZES As DataColumn
        Private dcNumPerImp As DataColumn
        Private dcReddito As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Builds the full schema, then sets the fixed database, year, schema, update order and
        ''' namespace values that the base table carries.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_215")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Unlike the parameterless constructor, this one skips InitClass and leaves the table
        ''' empty. The deserializing constructor fills in bridator columns by Merge and then binds them
        ''' through InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        Friend Sub InitVars()

            ' Columns("name") returns Nothing for a name the table lacks, so a schema missing a
            ' column leaves that field Nothing and the matching row accessors fail on first use.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcCalcolo = Me.Columns("Calcolo")
            Me.dcCodZES = Me.Columns("CodZES")
            Me.dcNumPerImp = Me.Columns("NumPerImp")
            Me.dcReddito = Me.Columns("Reddito")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is set only on the three Chiave columns, while the unique
            ' constraint below also covers Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcolo)
            Me.dcCodZES = New DataColumn("CodZES", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodZES.MaxLength = 2
            Me.Columns.Add(Me.dcCodZES)
            Me.dcNumPerImp = New DataColumn("NumPerImp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumPerImp)
            Me.dcReddito = New DataColumn("Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddito)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Auto-increment with seed 1 and step 1 gives the first row made by NewRow the value 1
            ' and the next one 2, counted per table instance.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' There is no default value, so a row added without Sys_NumDic set is rejected by
            ' Rows.Add with a null-not-allowed error.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)

            ' Passing True makes these five columns the table's PrimaryKey, in this order. That
            ' enables Rows.Find in FindByKey, and with EnforceConstraints on, adding a row that
            ' repeats all five values throws.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_215", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CodZESColumn() As DataColumn
            Get
                Return Me.dcCodZES
            End Get
        End Property

        Public ReadOnly Property NumPerImpColumn() As DataColumn
            Get
                Return Me.dcNumPerImp
            End Get
        End Property

        Public ReadOnly Property RedditoColumn() As DataColumn
            Get
                Return Me.dcReddito
            End Get
        End Property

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
        ''' Rows.Count includes rows marked Deleted that have not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies the schema but not the rows.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim dt As _760_215DataTable
            dt = CType(MyBase.Clone, _760_215DataTable)
            ' The copy has bridator own columns. Without rebinding, bridator typed accessors would read the
            ' columns of the table it was cloned from.
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' Casts the row at the position, so an index outside 0 to Count-1 throws as Rows(index)
        ''' does.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_215Row
            Get
                Return CType(Me.Rows(index), _760_215Row)
            End Get
        End Property

        Public Function New_760_215Row() As _760_215Row
            ' The row already holds bridator Sys_Identity value but is not in Rows until it is passed
            ' to Add_760_215Row.
            Return CType(Me.NewRow, _760_215Row)
        End Function

        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so the removal
        ''' leaves no pending change in the table.
        ''' </summary>
        Public Sub Remove_760_215Row(ByVal row As _760_215Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_215Row(ByVal row As _760_215Row)
            Me.Rows.Add(row)
        End Sub

#Region " IEnumerable "

        ''' <summary>
        ''' Yields the rows as Object, and callers cast each one to _760_215Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

#End Region

        ''' <summary>
        ''' The override that makes NewRow, and rows created by Merge or loading, instances of
        ''' _760_215Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_215Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_215Row)
        End Function

        ''' <summary>
        ''' The values must follow the primary key column order. Returns Nothing when no row
        ''' matches, and Rows.Find throws if the table has no primary key, for example when a
        ''' deserialized schema did not carry it.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _760_215Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_215Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_215Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once in the constructor from the row's Table, so every accessor reads the column
        ''' fields of the table that built the row.
        ''' </summary>
        Private dt760_215 As _760_215DataTable


        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_215 = CType(Table, _760_215DataTable)
        End Sub

        ''' <summary>
        ''' Each string accessor passes the column's MaxLength (here 1) to both GetFieldString and
        ''' SetField, matching the value set in InitClass.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_215.FLAGColumn), 1)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_215.FLAGColumn), Value, 1)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_215.DatVarColumn), 6)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_215.DatVarColumn), Value, 6)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_215.OraVarColumn), 4)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_215.OraVarColumn), Value, 4)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_215.FlagEditColumn), 1)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_215.FlagEditColumn), Value, 1)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_215.ChiavePadreDicColumn), 4)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_215.ChiavePadreDicColumn), Value, 4)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_215.ChiavePadreCustomColumn), 3)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_215.ChiavePadreCustomColumn), Value, 3)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_215.ChiaveCustomColumn), 3)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_215.ChiaveCustomColumn), Value, 3)
            End Set
        End Property
        ''' <summary>
        ''' Int16 columns have no length argument; the getter goes through GetFieldShort.
        ''' </summary>
        Public Property Calcolo() As Int16
            Get
                Return GetFieldShort(Me(dt760_215.CalcoloColumn))
            End Get
            Set(ByVal Value As Int16)
                SetField(Of Int16)(Me(dt760_215.CalcoloColumn), Value)
            End Set
        End Property
        Public Property CodZES() As String
            Get
                Return GetFieldString(Me(dt760_215.CodZESColumn), 2)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_215.CodZESColumn), Value, 2)
            End Set
        End Property
        Public Property NumPerImp() As Int16
            Get
                Return GetFieldShort(Me(dt760_215.NumPerImpColumn))
            End Get
            Set(ByVal Value As Int16)
                SetField(Of Int16)(Me(dt760_215.NumPerImpColumn), Value)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless form always passes False as the second argument of GetFieldlong.
        ''' </summary>
        Public Property Reddito() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_215.RedditoColumn), False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Of System.Int64)(Me(dt760_215.RedditoColumn), Value)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards the caller's flag to GetFieldlong, so the two Reddito
        ''' forms differ only in that argument.
        ''' </summary>
        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_215.RedditoColumn), bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_215.Sys_NumArcColumn), 3)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_215.Sys_NumArcColumn), Value, 3)
            End Set
        End Property
        ''' <summary>
        ''' Normally filled by auto-increment at NewRow, so setting it replaces the generated value
        ''' and can collide with another row's key.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_215.Sys_IdentityColumn))
            End Get
            Set(ByVal Value As Integer)
                SetField(Of Integer)(Me(dt760_215.Sys_IdentityColumn), Value)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_215.Sys_NumDicColumn))
            End Get
            Set(ByVal Value As Integer)
                SetField(Of Integer)(Me(dt760_215.Sys_NumDicColumn), Value)
            End Set
        End Property
    End Class

#Region " Panel "

    ''' <summary>
    ''' Tables and Relations report that they need no property serialization. The schema travels as
    ''' the "XmlSchema" value read by the deserializing constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Rebinds the cloned DataSet's table field and, through it, the table's column fields, which
    ''' would otherwise stay Nothing on the copy.
    ''' </summary>
    Public Overloads Overrides Function Clone() As DataSet
        Dim ds As ds760_215
        ds = CType(MyBase.Clone, ds760_215)
        ds.InitVars()
        Return ds
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a table of a derived type does not match. Returns Nothing
    ''' when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim currTabella As DataTable
        For Each currTabella In Me.Tables
            If Object.Equals(currTabella.GetType(), objtype) Then
                Return currTabella
            End If
        Next
        Return Nothing
    End Function

#End Region

    ''' <summary>
    ''' The typed table is held here so the _760_215 property does not look it up by name on each
    ''' call.
    ''' </summary>
    Private dt760_215 As _760_215DataTable

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' This path does not run InitClass. The schema is taken from the serialized XML so that the
    ''' typed table matches what was saved.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' A scratch DataSet reads only the schema. Its tables are used as a template and then
            ' merged in.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_215")) Is Nothing) Then
                ' The typed table is added empty and named after the template. The following Merge
                ' brings in its columns and constraints, so rows later load into _760_215Row
                ' instances.
                Me.Tables.Add(New _760_215DataTable(ds.Tables("760_215")))
            End If
            Me.DataSetName = ds.DataSetName
            ' Taken from the saved schema rather than set to True as InitClass does.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates the columns and any extra tables from the template.
            ' The False argument means changes are not preserved, and the template has no rows
            ' anyway.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' Without a saved schema the standard schema is built, and the serialized data then
            ' loads into it.
            Me.InitClass()
        End If
        ' Row data is loaded last, into the table that now has bridator final schema, on both branches.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Called after Clone and deserialization. It looks the table up by name and only rebinds its
    ''' columns when it exists, otherwise the field stays Nothing.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_215 = CType(Me.Tables("760_215"), _760_215DataTable)

        If (Not (Me.dt760_215) Is Nothing) Then
            Me.dt760_215.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_215"
        ' With EnforceConstraints on, the unique key is checked as each row is added rather than
        ' later.
        Me.EnforceConstraints = True
        Me.dt760_215 = New _760_215DataTable()
        Me.Tables.Add(Me.dt760_215)
    End Sub

    ''' <summary>
    ''' Returns Nothing when a deserialized schema had no "760_215" table.
    ''' </summary>
    Public ReadOnly Property _760_215() As _760_215DataTable
        Get
            Return Me.dt760_215
        End Get
    End Property

End Class
