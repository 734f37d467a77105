' A typed DataSet with a single table named "760_330", made of fifteen columns, plus nested table
' and row classes that give strongly typed access to it. The schema is built in code by InitClass,
' or rebuilt from an XML schema string when the object is deserialized. InitVars then binds the
' cached column and table fields to whatever columns actually exist. Row properties read and write
' through those cached columns using helper methods inherited from the base row class, so the
' column fields must be bound before any row property is used.
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_330
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table. It is set by InitClass or InitVars, and it stays
    ''' Nothing when a deserialized schema lacks a "760_330" table.
    ''' </summary>
    Private dt760_330 As _760_330DataTable

    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When a schema string is present, it rebuilds the structure from
    ''' that schema. Otherwise it builds the default schema. In both cases it then passes the
    ''' serialization info to the base class.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If strSchema IsNot Nothing Then
            Dim ds As DataSet = New DataSet
            ' Parses the schema into a temporary DataSet. Only structure is read here, and any
            ' data is handled by the base class afterwards.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Adds a typed table that so far carries only the name. Its columns arrive in the
            ' Merge below, because this table constructor does not call InitClass.
            If ds.Tables("760_330") IsNot Nothing Then Tables.Add(New _760_330DataTable(ds.Tables("760_330")))
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies into the typed table the columns it does not yet
            ' have. InitVars must come after this step, or the column fields would stay Nothing.
            Merge(ds, False, MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the table field and the table's column fields to the objects now held in Tables. It
    ''' is needed after schema merging and cloning, because the collections then hold objects this
    ''' instance did not create itself.
    ''' </summary>
    Friend Sub InitVars()
        dt760_330 = CType(Tables("760_330"), _760_330DataTable)
        If dt760_330 IsNot Nothing Then dt760_330.InitVars()
    End Sub


    ''' <summary>
    ''' Builds the default schema. EnforceConstraints is True, so the table's unique constraint is
    ''' checked as rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_330"
        EnforceConstraints = True
        dt760_330 = New _760_330DataTable()
        Tables.Add(dt760_330)
    End Sub

    ''' <summary>
    ''' Returning False tells the DataSet serialization hooks not to serialize the Tables collection
    ''' as a separate property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a table of a derived type does not match objtype. It
    ''' returns the first match, or Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In Tables
            If dt.GetType().Equals(objtype) Then Return dt
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_330() As _760_330DataTable
        Get
            Return Me.dt760_330
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new instance whose table and columns are new
    ''' objects. InitVars points the clone's fields at them instead of at this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_330 = CType(MyBase.Clone(), ds760_330)
        cln.InitVars()
        Return cln
    End Function
    ''' <summary>
    ''' Typed table for "760_330". It keeps one field per column so that lookups do not go by name,
    ''' and it exposes typed row creation, removal, enumeration and key lookup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_330DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references, filled by InitClass for a new table or by InitVars for a cloned or
        ''' deserialized one. A field is Nothing when that column is absent.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcImpDeducibile As DataColumn
        Private dcInvStartupSoc As DataColumn
        Private dcImpDeducibileRid As DataColumn
        Private dcImpDetraibileRid As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the full column set, then assigns fixed values to the base-class properties for
        ''' database name, year, schema, update order and program namespace.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_330")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table. The columns are not created here, so the caller
        ''' must supply them, as the DataSet's deserialization constructor does through Merge, and
        ''' then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks each column up by name. Columns.Item returns Nothing for a missing name, so a
        ''' schema without one of these columns leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCodFis = Me.Columns("CodFis")
            dcImpDeducibile = Me.Columns("ImpDeducibile")
            dcInvStartupSoc = Me.Columns("InvStartupSoc")
            dcImpDeducibileRid = Me.Columns("ImpDeducibileRid")
            dcImpDetraibileRid = Me.Columns("ImpDetraibileRid")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' For string columns, ADO.NET rejects values longer than MaxLength. Here FLAG accepts
            ' at most one character.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' ADO.NET does not act on ExtendedProperties. The "PK" entry is only metadata carried
            ' with the column, and the key is actually enforced by the constraint at the end of
            ' this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            Me.Columns.Add(dcCodFis)
            dcImpDeducibile = New DataColumn("ImpDeducibile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpDeducibile)
            dcInvStartupSoc = New DataColumn("InvStartupSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcInvStartupSoc)
            dcImpDeducibileRid = New DataColumn("ImpDeducibileRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpDeducibileRid)
            dcImpDetraibileRid = New DataColumn("ImpDetraibileRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpDetraibileRid)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Each new row gets the next integer starting from 1, so in a fresh table rows get 1,
            ' 2, 3 and so on. This keeps the five-column key distinct even when the other four key
            ' values repeat.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull is False, so a row cannot be added until Sys_NumDic has been given a
            ' value.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' A composite unique constraint flagged as primary key. It sets the table's
            ' PrimaryKey, which makes these five columns non-nullable and gives Rows.Find in
            ' FindByKey its key. With EnforceConstraints on, adding a second row with all five
            ' values equal raises a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_330", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property
        Public ReadOnly Property ImpDeducibileColumn() As DataColumn
            Get
                Return dcImpDeducibile
            End Get
        End Property
        Public ReadOnly Property InvStartupSocColumn() As DataColumn
            Get
                Return dcInvStartupSoc
            End Get
        End Property
        Public ReadOnly Property ImpDeducibileRidColumn() As DataColumn
            Get
                Return dcImpDeducibileRid
            End Get
        End Property
        Public ReadOnly Property ImpDetraibileRidColumn() As DataColumn
            Get
                Return dcImpDetraibileRid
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
        ''' Number of rows in the collection, including rows marked as deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes into Rows directly, so an out-of-range index throws instead of returning
        ''' Nothing.
        ''' </summary>
        Public ReadOnly Property Item(ByVal index As Integer) As _760_330Row
            Get
                Return CType(Rows(index), _760_330Row)
            End Get
        End Property

        ''' <summary>
        ''' Rebinds the column fields of the clone. Without this step they would still refer to this
        ''' table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_330DataTable = CType(MyBase.Clone, _760_330DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is a _760_330Row that already has
        ''' its defaults and the next Sys_Identity value. It is not in the table until
        ''' Add_760_330Row is called.
        ''' </summary>
        Public Function New_760_330Row() As _760_330Row
            Return CType(Me.NewRow(), _760_330Row)
        End Function


        ''' <summary>
        ''' Rows.Remove takes the row out immediately instead of marking it Deleted. A later data
        ''' adapter update therefore sees no deletion for it.
        ''' </summary>
        Public Sub Remove_760_330Row(ByVal row As _760_330Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The unique constraint and the non-null rule on Sys_NumDic are checked here.
        ''' </summary>
        Public Sub Add_760_330Row(ByVal row As _760_330Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRow objects, which are all _760_330Row instances because
        ''' of NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' ADO.NET calls this for every row it creates, so every row in this table is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_330Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_330Row)
        End Function

        ''' <summary>
        ''' The arguments must come in the order of the primary key columns: ChiavePadreDic,
        ''' ChiavePadreCustom, ChiaveCustom, Sys_NumArc and then Sys_Identity. The method returns
        ''' Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_330Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_330Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property passes the current cell value and the column name to the base-class
    ''' field helpers, so conversion and null handling happen in those helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_330Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, captured when the row is built, so that property access can reach the
        ''' cached column objects.
        ''' </summary>
        Private dt760_330 As _760_330DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_330 = CType(Table, _760_330DataTable)
        End Sub
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_330.FLAGColumn), dt760_330.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_330.FLAGColumn), Value, dt760_330.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_330.DatVarColumn), dt760_330.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_330.DatVarColumn), Value, dt760_330.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_330.OraVarColumn), dt760_330.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_330.OraVarColumn), Value, dt760_330.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_330.FlagEditColumn), dt760_330.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_330.FlagEditColumn), Value, dt760_330.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_330.ChiavePadreDicColumn), dt760_330.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_330.ChiavePadreDicColumn), Value, dt760_330.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_330.ChiavePadreCustomColumn), dt760_330.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_330.ChiavePadreCustomColumn), Value, dt760_330.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_330.ChiaveCustomColumn), dt760_330.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_330.ChiaveCustomColumn), Value, dt760_330.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt760_330.CodFisColumn), dt760_330.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_330.CodFisColumn), Value, dt760_330.CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property ImpDeducibile() As Int64
            Get
                Return GetFieldLong(Me(dt760_330.ImpDeducibileColumn), dt760_330.ImpDeducibileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_330.ImpDeducibileColumn), Value, dt760_330.ImpDeducibileColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload that passes bolNegative to GetFieldLong. The parameterless form passes False.
        ''' </summary>
        Public ReadOnly Property ImpDeducibile(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_330.ImpDeducibileColumn), dt760_330.ImpDeducibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property InvStartupSoc() As Int64
            Get
                Return GetFieldLong(Me(dt760_330.InvStartupSocColumn), dt760_330.InvStartupSocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_330.InvStartupSocColumn), Value, dt760_330.InvStartupSocColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property InvStartupSoc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_330.InvStartupSocColumn), dt760_330.InvStartupSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpDeducibileRid() As Int64
            Get
                Return GetFieldLong(Me(dt760_330.ImpDeducibileRidColumn), dt760_330.ImpDeducibileRidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_330.ImpDeducibileRidColumn), Value, dt760_330.ImpDeducibileRidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpDeducibileRid(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_330.ImpDeducibileRidColumn), dt760_330.ImpDeducibileRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpDetraibileRid() As Int64
            Get
                Return GetFieldLong(Me(dt760_330.ImpDetraibileRidColumn), dt760_330.ImpDetraibileRidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_330.ImpDetraibileRidColumn), Value, dt760_330.ImpDetraibileRidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpDetraibileRid(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(dt760_330.ImpDetraibileRidColumn), dt760_330.ImpDetraibileRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_330.Sys_NumArcColumn), dt760_330.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_330.Sys_NumArcColumn), Value, dt760_330.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Normally assigned by the column's auto-increment. Setting it by hand changes the row's
        ''' key and is checked by the unique constraint.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_330.Sys_IdentityColumn), dt760_330.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_330.Sys_IdentityColumn), Value, dt760_330.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A row needs a value here before it can be added, because the column does not allow
        ''' nulls.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_330.Sys_NumDicColumn), dt760_330.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_330.Sys_NumDicColumn), Value, dt760_330.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
