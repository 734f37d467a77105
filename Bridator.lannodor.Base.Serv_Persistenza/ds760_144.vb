' Defines a serializable typed dataset with one typed table named 760_144 and a typed row class
' for it. The table's private InitClass builds 23 columns, a unique constraint that also serves as
' primary key over five of them, and fixed settings on the base-class properties; the row class
' reads and writes each column through helpers inherited from DataRowBase. Dataset, table and row
' all cache DataColumn or DataTable references, so every path that rebuilds the structure (the
' deserializing constructor, both Clone overrides) ends by calling InitVars to re-read them by
' name. Rows come only from NewRowFromBuilder, so each row's cast to the typed table in its
' constructor holds.
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Dataset holding the single table "760_144". It can be serialized, and it restores bridator schema
''' from the stored XML schema text.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_144
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table. It is set by InitClass or re-read by InitVars, and the
    ''' _760_144 property returns it without any lookup.
    ''' </summary>
    Private dt760_144 As _760_144DataTable

    ''' <summary>
    ''' A fresh dataset builds its schema in code through InitClass and holds no rows.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Deserializing constructor. It needs the table structure in place before GetSerializationData
    ''' loads the row data, so the schema work runs first.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' The XmlSchema entry carries the table structure as XML schema text. If it is missing,
        ' the branch below falls back to the schema built in code.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If strSchema IsNot Nothing Then
            ' A throwaway dataset parses the schema, so its table's definition can be copied in
            ' without running InitClass.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New _
                         System.IO.StringReader(strSchema)))
            ' The typed table is added only when the parsed schema holds a table with this exact
            ' name. Otherwise the dataset keeps no typed table and InitVars leaves the cached
            ' field Nothing.
            If ds.Tables("760_144") IsNot Nothing Then Me.Tables.Add(New _760_144DataTable(ds.Tables("760_144")))
            ' The name and the constraint switch are taken from the stored schema rather than from
            ' InitClass, so a serialized dataset keeps the values it was saved with.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the columns into the typed table,
            ' which the New(DataTable) constructor created empty. InitVars has to run after
            ' this step, or bridator lookups by column name find nothing.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            ' No stored schema means the structure is rebuilt exactly as the parameterless
            ' constructor builds it.
            InitClass()
        End If
        ' Loads the serialized row data into the tables prepared above. This comes last because
        ' rows need the columns that the branch above created.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the cached table by name and then lets the table re-read bridator columns. It does
    ''' nothing further when the table is absent.
    ''' </summary>
    Friend Sub InitVars()
        ' The cast throws if a table with this name exists but is not a _760_144DataTable. The
        ' deserializing constructor avoids that by adding the table as the typed class.
        dt760_144 = CType(Me.Tables("760_144"), _760_144DataTable)
        If Not dt760_144 Is Nothing Then dt760_144.InitVars()
    End Sub

    Private Sub InitClass()
        ' Constraints are enforced from the start, so the unique key and the MaxLength limits set
        ' by the table's InitClass apply to every row added later.
        Me.DataSetName = "ds760_144"
        Me.EnforceConstraints = True

        ' The parameterless table constructor runs its own InitClass, so the columns and
        ' constraint exist before the table joins the dataset.
        dt760_144 = New _760_144DataTable()
        Me.Tables.Add(dt760_144)
    End Sub
    ''' <summary>
    ''' Returning False keeps the base class from serializing the Tables collection as a property.
    ''' The structure travels instead as the schema text read in the deserializing constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Relations are not serialized as a property either. The class defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a derived table class does not match its base type. The
    ''' first matching table is returned, and Nothing if none matches. For example, passing
    ''' GetType(_760_144DataTable) returns the cached table when it is present.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If dt.GetType.Equals(objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the cached field. After a deserialization whose schema lacked the table, this is
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property _760_144() As _760_144DataTable
        Get
            Return dt760_144
        End Get
    End Property
    ''' <summary>
    ''' The base clone returns a new instance of this class, whose cached field does not yet point
    ''' at the clone's own table. InitVars re-reads it by name from the clone.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_144 = CType(MyBase.Clone, ds760_144)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for 760_144. It caches one DataColumn per column, so row accessors and the
    ''' Column properties skip lookup by name, and it supplies typed row creation, lookup and
    ''' enumeration.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_144DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Each dc field is filled either by InitClass, which creates the column, or by InitVars,
        ''' which finds an existing column by name. The two must keep the same names.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_PN As DataColumn
        Private dcCodFis As DataColumn
        Private dcCodEst As DataColumn
        Private dcPartecip As DataColumn
        Private dcReddDaPadre As DataColumn
        Private dcReddito As DataColumn
        Private dcPerdDaPadre As DataColumn
        Private dcPerdita As DataColumn
        Private dcReddDaPadre_Ires As DataColumn
        Private dcReddito_Ires As DataColumn
        Private dcPerdDaPadre_Ires As DataColumn
        Private dcPerdita_Ires As DataColumn
        Private dcReddImmEst As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass. It builds the columns first and then sets the
        ''' base-class properties to fixed values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_144")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Used when deserializing. Only the table name is copied from the parsed table, and no
        ''' columns are created here. They arrive later through the dataset's Merge, and InitVars
        ''' must then fill the dc fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Columns are looked up by name. A column missing from the table leaves bridator field
        ''' Nothing, and the matching Column property and row accessor then have no column to
        ''' work on.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_PN = MyBase.Columns("Calc_PN")
            dcCodFis = MyBase.Columns("CodFis")
            dcCodEst = MyBase.Columns("CodEst")
            dcPartecip = MyBase.Columns("Partecip")
            dcReddDaPadre = MyBase.Columns("ReddDaPadre")
            dcReddito = MyBase.Columns("Reddito")
            dcPerdDaPadre = MyBase.Columns("PerdDaPadre")
            dcPerdita = MyBase.Columns("Perdita")
            dcReddDaPadre_Ires = MyBase.Columns("ReddDaPadre_Ires")
            dcReddito_Ires = MyBase.Columns("Reddito_Ires")
            dcPerdDaPadre_Ires = MyBase.Columns("PerdDaPadre_Ires")
            dcPerdita_Ires = MyBase.Columns("Perdita_Ires")
            dcReddImmEst = MyBase.Columns("ReddImmEst")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order. Each string column gets a MaxLength, and assigning
        ''' a longer value throws: a 17-character value in CodFis, whose limit is 16, is rejected.
        ''' </summary>
        Private Sub InitClass()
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
            ' Only the three key columns carry the PK extended property. Sys_NumArc and
            ' Sys_Identity belong to the unique key below but are not tagged.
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
            ' Calc_PN is a 16-bit integer whose row setter accepts only 0 and 1.
            dcCalc_PN = New DataColumn("Calc_PN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_PN)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)
            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            MyBase.Columns.Add(dcCodEst)
            ' Partecip is the only Decimal column. The amount columns that follow are all Int64.
            dcPartecip = New DataColumn("Partecip", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPartecip)
            dcReddDaPadre = New DataColumn("ReddDaPadre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddDaPadre)
            dcReddito = New DataColumn("Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddito)
            dcPerdDaPadre = New DataColumn("PerdDaPadre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdDaPadre)
            dcPerdita = New DataColumn("Perdita", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdita)
            dcReddDaPadre_Ires = New DataColumn("ReddDaPadre_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddDaPadre_Ires)
            dcReddito_Ires = New DataColumn("Reddito_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddito_Ires)
            dcPerdDaPadre_Ires = New DataColumn("PerdDaPadre_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdDaPadre_Ires)
            dcPerdita_Ires = New DataColumn("Perdita_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPerdita_Ires)
            dcReddImmEst = New DataColumn("ReddImmEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddImmEst)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is generated by the table: the first row added gets 1 and each later
            ' row gets 1 more. Because AllowDBNull is False, the column must always hold a value,
            ' which AutoIncrement supplies.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic does not allow null and has no default or auto-increment, so a caller
            ' must set it before the row is added, or the add fails.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The True argument also makes these five columns the table's primary key. This lets
            ' Rows.Find in FindByKey work, and it makes Rows.Add throw on a duplicate five-column
            ' combination while constraints are enforced.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_144", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each Column property returns the cached field. Row accessors use it both to index the
        ''' row and to pass the column name to the base helpers.
        ''' </summary>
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

        Public ReadOnly Property Calc_PNColumn() As DataColumn
            Get
                Return dcCalc_PN
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return dcCodEst
            End Get
        End Property

        Public ReadOnly Property PartecipColumn() As DataColumn
            Get
                Return dcPartecip
            End Get
        End Property

        Public ReadOnly Property ReddDaPadreColumn() As DataColumn
            Get
                Return dcReddDaPadre
            End Get
        End Property

        Public ReadOnly Property RedditoColumn() As DataColumn
            Get
                Return dcReddito
            End Get
        End Property

        Public ReadOnly Property PerdDaPadreColumn() As DataColumn
            Get
                Return dcPerdDaPadre
            End Get
        End Property

        Public ReadOnly Property PerditaColumn() As DataColumn
            Get
                Return dcPerdita
            End Get
        End Property

        Public ReadOnly Property ReddDaPadre_IresColumn() As DataColumn
            Get
                Return dcReddDaPadre_Ires
            End Get
        End Property

        Public ReadOnly Property Reddito_IresColumn() As DataColumn
            Get
                Return dcReddito_Ires
            End Get
        End Property

        Public ReadOnly Property PerdDaPadre_IresColumn() As DataColumn
            Get
                Return dcPerdDaPadre_Ires
            End Get
        End Property

        Public ReadOnly Property Perdita_IresColumn() As DataColumn
            Get
                Return dcPerdita_Ires
            End Get
        End Property

        Public ReadOnly Property ReddImmEstColumn() As DataColumn
            Get
                Return dcReddImmEst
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
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position. Those rows are always _760_144Row because
        ''' NewRowFromBuilder creates them. An index outside 0 to Count - 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_144Row
            Get
                Return CType(Rows(index), _760_144Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the dataset, the cloned table has new DataColumn objects, so InitVars points the
        ''' dc fields at them instead of at the source table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_144DataTable = CType(MyBase.Clone, _760_144DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row is detached
        ''' until Add_760_144Row is called, and its Sys_Identity is assigned at creation.
        ''' </summary>
        Public Function New_760_144Row() As _760_144Row
            Return CType(NewRow, _760_144Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, rather than marking it Deleted
        ''' as row.Delete would, so no pending deletion remains afterwards.
        ''' </summary>
        Public Sub Remove_760_144Row(ByVal row As _760_144Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the constraint checks, so a null Sys_NumDic or a duplicate five-column key
        ''' throws here and the row is not added.
        ''' </summary>
        Public Sub Add_760_144Row(ByVal row As _760_144Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the rows as Object values, which For Each must cast to _760_144Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The hook that makes every row created by this table a _760_144Row, which the typed casts
        ''' throughout the class depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_144Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row type to the base class, so row arrays it builds internally use
        ''' _760_144Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_144Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the order of the primary-key columns in Uqc760_144. Returns
        ''' Nothing when no row matches. For example, FindByKey("A", "B", "C", "D", 5) matches only
        ''' a row holding exactly those five values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_144Row
            Return CType(Me.Rows.Find(New Object() _
                        {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_144Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reads or writes bridator column through the base-class field
    ''' helpers, using the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_144Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Typed parent table, set once in the constructor. It gives the accessors cached columns,
        ''' not lookups by name.
        ''' </summary>
        Private dt760_144 As _760_144DataTable

        ''' <summary>
        ''' The row keeps a reference to bridator typed table, and every accessor goes through it.
        ''' The row must therefore belong to a _760_144DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_144 = CType(Table, _760_144DataTable)
        End Sub

        ''' <summary>
        ''' Each property passes both the current value and the column name to a base helper. The
        ''' getters return what the helper returns, including whatever it gives for a null field.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_144.FLAGColumn), dt760_144.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_144.FLAGColumn), value, dt760_144.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_144.DatVarColumn), dt760_144.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_144.DatVarColumn), value, dt760_144.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_144.OraVarColumn), dt760_144.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_144.OraVarColumn), value, dt760_144.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_144.FlagEditColumn), dt760_144.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_144.FlagEditColumn), value, dt760_144.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_144.ChiavePadreDicColumn), dt760_144.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_144.ChiavePadreDicColumn), value, dt760_144.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_144.ChiavePadreCustomColumn), dt760_144.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_144.ChiavePadreCustomColumn), value, dt760_144.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_144.ChiaveCustomColumn), dt760_144.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_144.ChiaveCustomColumn), value, dt760_144.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_PN() As Int16
            Get
                Return GetFieldShort(Me(dt760_144.Calc_PNColumn), dt760_144.Calc_PNColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Checks whether the number's text occurs inside "0|1". For Int16 values only 0
                ' and 1 pass, because no other number's text appears in that string. Setting 2
                ' gives "2", which does not occur, so a message box is shown.
                If Not ("0|1".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_PN della tabella 760_144", value.ToString))
                    ' A rejected value leaves the field unchanged. The caller gets no exception
                    ' and no return value, only the message box.
                    Exit Property
                End If
                SetField(Me(dt760_144.Calc_PNColumn), value, dt760_144.Calc_PNColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt760_144.CodFisColumn), dt760_144.CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_144.CodFisColumn), value, dt760_144.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return GetFieldString(Me(dt760_144.CodEstColumn), dt760_144.CodEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_144.CodEstColumn), value, dt760_144.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property Partecip() As Decimal
            Get
                Return GetFieldDec(Me(dt760_144.PartecipColumn), dt760_144.PartecipColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt760_144.PartecipColumn), value, dt760_144.PartecipColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload of the same column that passes the extra Boolean to GetFieldDec. The
        ''' plain Partecip property is the one that writes.
        ''' </summary>
        Public ReadOnly Property Partecip(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_144.PartecipColumn), dt760_144.PartecipColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each Int64 amount column comes in a pair: a read-write property and a read-only overload
        ''' taking a Boolean that it forwards to GetFieldlong. Both read the same field.
        ''' </summary>
        Public Property ReddDaPadre() As Int64
            Get
                Return GetFieldlong(Me(dt760_144.ReddDaPadreColumn), dt760_144.ReddDaPadreColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_144.ReddDaPadreColumn), value, dt760_144.ReddDaPadreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddDaPadre(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_144.ReddDaPadreColumn), dt760_144.ReddDaPadreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Reddito() As Int64
            Get
                Return GetFieldlong(Me(dt760_144.RedditoColumn), dt760_144.RedditoColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_144.RedditoColumn), value, dt760_144.RedditoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_144.RedditoColumn), dt760_144.RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdDaPadre() As Int64
            Get
                Return GetFieldlong(Me(dt760_144.PerdDaPadreColumn), dt760_144.PerdDaPadreColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_144.PerdDaPadreColumn), value, dt760_144.PerdDaPadreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdDaPadre(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_144.PerdDaPadreColumn), dt760_144.PerdDaPadreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Perdita() As Int64
            Get
                Return GetFieldlong(Me(dt760_144.PerditaColumn), dt760_144.PerditaColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_144.PerditaColumn), value, dt760_144.PerditaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Perdita(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_144.PerditaColumn), dt760_144.PerditaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ReddDaPadre_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_144.ReddDaPadre_IresColumn), dt760_144.ReddDaPadre_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_144.ReddDaPadre_IresColumn), value, dt760_144.ReddDaPadre_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddDaPadre_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_144.ReddDaPadre_IresColumn), dt760_144.ReddDaPadre_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Reddito_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_144.Reddito_IresColumn), dt760_144.Reddito_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_144.Reddito_IresColumn), value, dt760_144.Reddito_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Reddito_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_144.Reddito_IresColumn), dt760_144.Reddito_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdDaPadre_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_144.PerdDaPadre_IresColumn), dt760_144.PerdDaPadre_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_144.PerdDaPadre_IresColumn), value, dt760_144.PerdDaPadre_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdDaPadre_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_144.PerdDaPadre_IresColumn), dt760_144.PerdDaPadre_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Perdita_Ires() As Int64
            Get
                Return GetFieldlong(Me(dt760_144.Perdita_IresColumn), dt760_144.Perdita_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_144.Perdita_IresColumn), value, dt760_144.Perdita_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Perdita_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_144.Perdita_IresColumn), dt760_144.Perdita_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ReddImmEst() As Int64
            Get
                Return GetFieldlong(Me(dt760_144.ReddImmEstColumn), dt760_144.ReddImmEstColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_144.ReddImmEstColumn), value, dt760_144.ReddImmEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddImmEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_144.ReddImmEstColumn), dt760_144.ReddImmEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumArc is part of the unique key, so changing it on a row already in the table is
        ''' checked against the other rows while constraints are enforced.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_144.Sys_NumArcColumn), dt760_144.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_144.Sys_NumArcColumn), value, dt760_144.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing here overrides the auto-incremented value. Because the column is part of the
        ''' unique key, a value that another row with the same other four key values already holds
        ''' is rejected.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_144.Sys_IdentityColumn), dt760_144.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                SetField(Me(dt760_144.Sys_IdentityColumn), value, dt760_144.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column does not allow null, so this setter is how a new row satisfies that rule
        ''' before Add_760_144Row.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_144.Sys_NumDicColumn), dt760_144.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                SetField(Me(dt760_144.Sys_NumDicColumn), value, dt760_144.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
