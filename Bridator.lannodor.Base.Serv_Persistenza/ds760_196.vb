' Defines a typed DataSet that holds a single table named 760_196, together with its typed table
' and typed row classes. A DataSet gets its table in one of two ways: InitClass builds it with its
' columns, or the deserialization constructor rebuilds it from a serialized XML schema. Both the
' DataSet and the table cache column and table references in fields, so InitVars must run whenever
' a table or clone is produced without InitClass. The table builds rows through NewRowFromBuilder,
' which makes its rows typed rows. Each row property reads and writes its column through the
' DataRowBase helpers, passing the column name along.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Summary description for ds760_196.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_196

    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed table that the _760_196 property returns. InitClass or InitVars sets it, and it
    ''' stays Nothing when a deserialized schema contains no table named 760_196.
    ''' </summary>
    Private dt760_196 As _760_196DataTable

    ''' <summary>
    ''' Builds the DataSet from scratch, with the table, its columns and its unique constraint all
    ''' defined in code.
    ''' </summary>
    Public Sub New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the stream carries a schema, the table is rebuilt from
    ''' that schema and gets bridator columns from the merge below. Otherwise the schema defined in
    ''' InitClass is used. In both cases the serialized row data is restored last.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            Dim reader As System.Xml.XmlTextReader = New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            ' With no resolver, ReadXmlSchema does not fetch external documents that the schema
            ' may reference.
            reader.XmlResolver = Nothing
            ds.ReadXmlSchema(reader)
            If (Not (ds.Tables("760_196")) Is Nothing) Then
                ' The wrapping constructor copies only the table name, so at this point the typed
                ' table has no columns.
                Me.Tables.Add(New _760_196DataTable(ds.Tables("760_196")))
            End If
            ' The name and the constraint setting are copied before Merge so the merged content is
            ' checked under the same EnforceConstraints value as the source.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must come after Merge, because InitVars finds columns by name and they exist
            ' only once the merge has added them.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field, and through it the table's column fields, after the schema
    ''' has been built by some path other than InitClass. Both Clone and the deserialization
    ''' constructor rely on it.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_196 = CType(Me.Tables("760_196"), _760_196DataTable)
        If (Not (Me.dt760_196) Is Nothing) Then
            Me.dt760_196.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints is set to True here, so the table's unique constraint is checked each
    ''' time a row is added or a key column changes.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_196"
        Me.EnforceConstraints = True
        Me.dt760_196 = New _760_196DataTable
        Me.Tables.Add(Me.dt760_196)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property serialization. The schema
    ''' travels in the XmlSchema entry instead, which the deserialization constructor reads.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on exact runtime type through Object.Equals on Type objects, so a table whose type
    ''' derives from objtype is not returned. For example, GetType(_760_196DataTable) returns the
    ''' single table here, and any type with no matching table returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tbl As DataTable
        For Each tbl In Me.Tables
            If Object.Equals(tbl.GetType, objtype) Then
                Return CType(tbl, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing if the DataSet was deserialized from a schema that lacked the 760_196 table.
    ''' </summary>
    Public ReadOnly Property _760_196() As _760_196DataTable
        Get
            Return Me.dt760_196
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the schema but not the cached field, so InitVars points the clone's
    ''' field at the clone's own table rather than at this DataSet's table.
    ''' </summary>
    Public Overloads Overrides Function Clone() As DataSet
        Dim cln As ds760_196 = CType(MyBase.Clone, ds760_196)
        cln.InitVars()
        Return cln
    End Function


#Region "TYPED TABLE 760_196"

    ''' <summary>
    ''' Represents the strongly named DataTable class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_196DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Init tabella"


        ''' <summary>
        ''' Builds a fresh table with bridator columns and key. The database name, year and program
        ''' values set here are repeated in the other constructor, so a change must go in both.
        ''' </summary>
        Friend Sub New()
            ' The name passed here is the key that the DataSet's Tables("760_196") lookups and
            ' InitVars depend on.
            MyBase.New("760_196")

            ' Columns and the constraint are created before the properties below are set, so the
            ' table is complete before any later code uses it.
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub


        ''' <summary>
        ''' Used when rebuilding from a serialized schema. Only the source table's name is taken;
        ''' neither InitClass nor column copying runs, so columns must come from a later Merge
        ''' followed by InitVars.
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
        ''' Columns are looked up by name. A column missing from the table leaves bridator field Nothing,
        ''' and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcIntestazione = MyBase.Columns("Intestazione")
            Me.dcNumAbb = MyBase.Columns("NumAbb")
            Me.dcCodCom = MyBase.Columns("CodCom")
            Me.dcCom = MyBase.Columns("Com")
            Me.dcPro = MyBase.Columns("Pro")
            Me.dcInd = MyBase.Columns("Ind")
            Me.dcCap = MyBase.Columns("Cap")
            Me.dcCateg = MyBase.Columns("Categ")
            Me.dcDataVer = MyBase.Columns("DataVer")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' MaxLength is enforced by the DataTable on string columns, so assigning a longer
            ' value throws. For example, DatVar allows 6 characters, so a 7-character string is
            ' refused.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The PK extended property marks the three key columns for code that reads extended
            ' properties. Sys_NumArc and Sys_Identity also belong to the unique constraint below
            ' but carry no PK mark.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcIntestazione = New DataColumn("Intestazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIntestazione.MaxLength = 24
            MyBase.Columns.Add(Me.dcIntestazione)
            Me.dcNumAbb = New DataColumn("NumAbb", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumAbb.MaxLength = 10
            MyBase.Columns.Add(Me.dcNumAbb)
            Me.dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCom.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodCom)
            Me.dcCom = New DataColumn("Com", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCom.MaxLength = 24
            MyBase.Columns.Add(Me.dcCom)
            Me.dcPro = New DataColumn("Pro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPro.MaxLength = 2
            MyBase.Columns.Add(Me.dcPro)
            Me.dcInd = New DataColumn("Ind", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcInd.MaxLength = 30
            MyBase.Columns.Add(Me.dcInd)
            Me.dcCap = New DataColumn("Cap", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCap.MaxLength = 5
            MyBase.Columns.Add(Me.dcCap)
            Me.dcCateg = New DataColumn("Categ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCateg.MaxLength = 1
            MyBase.Columns.Add(Me.dcCateg)
            Me.dcDataVer = New DataColumn("DataVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataVer.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataVer)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Auto-increment with seed 1 and step 1 numbers rows 1, 2, 3 and so on as the table
            ' creates them. Because the column disallows nulls, a row always carries a value here.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic disallows nulls and has no default, so adding a row without first setting
            ' this column fails with a NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' Passing True makes this the table's primary key, which Rows.Find in FindByKey needs.
            ' Primary key columns also stop accepting nulls, so the three key strings and
            ' Sys_NumArc must be set before a row is added. Two rows whose five values all match
            ' are refused while constraints are enforced.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_196", New DataColumn() { _
                        Me.dcChiavePadreDic, _
                        Me.dcChiavePadreCustom, _
                        Me.dcChiaveCustom, _
                        Me.dcSys_NumArc, _
                        Me.dcSys_Identity}, True))
        End Sub
#End Region


#Region "Dichiarazione _760_196DataTable"

        ''' <summary>
        ''' Column references are cached in these fields so that row properties avoid a lookup by
        ''' name on each access. InitClass or InitVars fills them.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn

        Private dcDatVar As System.Data.DataColumn

        Private dcOraVar As System.Data.DataColumn

        Private dcFlagEdit As System.Data.DataColumn

        Private dcChiavePadreDic As System.Data.DataColumn

        Private dcChiavePadreCustom As System.Data.DataColumn

        Private dcChiaveCustom As System.Data.DataColumn

        Private dcIntestazione As System.Data.DataColumn

        Private dcNumAbb As System.Data.DataColumn

        Private dcCodCom As System.Data.DataColumn

        Private dcCom As System.Data.DataColumn

        Private dcPro As System.Data.DataColumn

        Private dcInd As System.Data.DataColumn

        Private dcCap As System.Data.DataColumn

        Private dcCateg As System.Data.DataColumn

        Private dcDataVer As System.Data.DataColumn

        Private dcSys_NumArc As System.Data.DataColumn

        Private dcSys_Identity As System.Data.DataColumn

        Private dcSys_NumDic As System.Data.DataColumn

#End Region

        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property


        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property


        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property


        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property


        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property


        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property


        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property


        Public ReadOnly Property IntestazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcIntestazione
            End Get
        End Property


        Public ReadOnly Property NumAbbColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumAbb
            End Get
        End Property


        Public ReadOnly Property CodComColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property


        Public ReadOnly Property ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcCom
            End Get
        End Property


        Public ReadOnly Property ProColumn() As System.Data.DataColumn
            Get
                Return Me.dcPro
            End Get
        End Property


        Public ReadOnly Property IndColumn() As System.Data.DataColumn
            Get
                Return Me.dcInd
            End Get
        End Property


        Public ReadOnly Property CapColumn() As System.Data.DataColumn
            Get
                Return Me.dcCap
            End Get
        End Property


        Public ReadOnly Property CategColumn() As System.Data.DataColumn
            Get
                Return Me.dcCateg
            End Get
        End Property


        Public ReadOnly Property DataVerColumn() As System.Data.DataColumn
            Get
                Return Me.dcDataVer
            End Get
        End Property


        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property


        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property


        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

#Region "Codice da non modificare"
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Looks up a row by position in Rows and casts it to the typed row; an index outside 0 to
        ''' Count - 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_196Row
            Get
                Return CType(Me.Rows(index), _760_196Row)
            End Get
        End Property

        ''' <summary>
        ''' Same reason as the DataSet clone: the copied schema arrives with the column fields
        ''' unset, so InitVars rebinds them to the clone's columns.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim cln As _760_196DataTable = CType(MyBase.Clone, _760_196DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The returned row is not yet in the table. It already has bridator Sys_Identity but must be
        ''' passed to Add_760_196Row to be stored.
        ''' </summary>
        Public Function New_760_196Row() As _760_196Row
            ' The cast succeeds because NewRowFromBuilder makes NewRow produce a _760_196Row.
            Return CType(Me.NewRow, _760_196Row)
        End Function

        Public Sub Remove_760_196Row(ByVal row As _760_196Row)
            ' Rows.Remove takes the row out at once rather than marking it Deleted, so no pending
            ' deletion is left for later change tracking.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_196Row(ByVal row As _760_196Row)
            ' Column constraints, null checks and the five-column unique constraint are all
            ' checked at this point, and a failure leaves the row out of the table.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRow objects, which are _760_196Row instances, including
        ''' rows marked Deleted.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Called by the DataTable each time it creates a row, so every row of this table,
        ''' including rows from loads and merges, is a _760_196Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_196Row(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable which row class to use; it must agree with the type built in
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_196Row)
        End Function

        Public Overloads Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _760_196Row
            ' Values must follow the constraint's column order: the three key strings, then
            ' Sys_NumArc, then Sys_Identity. For example, ("A001", "X01", "Y01", "001", 7) matches
            ' only a row holding exactly those five values, and any other combination returns
            ' Nothing.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_196Row)
        End Function
#End Region

    End Class

    ''' <summary>
    ''' Represents strongly named DataRow class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_196Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cached once in the constructor; each property gets its column object
        ''' through it.
        ''' </summary>
        Private dt760_196 As _760_196DataTable

        ''' <summary>
        ''' Caches the owning table so the properties can reach bridator column objects.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Me.Table is available here
            ' and is always a _760_196DataTable.
            Me.dt760_196 = CType(Me.Table, _760_196DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each property passes both the cell value and the column name to the DataRowBase
                ' helpers, so the base class can tell which column a value belongs to.
                Return MyBase.GetFieldString(Me(Me.dt760_196.FLAGColumn), Me.dt760_196.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.FLAGColumn), value, Me.dt760_196.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.DatVarColumn), Me.dt760_196.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.DatVarColumn), value, Me.dt760_196.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.OraVarColumn), Me.dt760_196.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.OraVarColumn), value, Me.dt760_196.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.FlagEditColumn), Me.dt760_196.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.FlagEditColumn), value, Me.dt760_196.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.ChiavePadreDicColumn), Me.dt760_196.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.ChiavePadreDicColumn), value, Me.dt760_196.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.ChiavePadreCustomColumn), Me.dt760_196.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.ChiavePadreCustomColumn), value, Me.dt760_196.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.ChiaveCustomColumn), Me.dt760_196.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.ChiaveCustomColumn), value, Me.dt760_196.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property Intestazione() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.IntestazioneColumn), Me.dt760_196.IntestazioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.IntestazioneColumn), value, Me.dt760_196.IntestazioneColumn.ColumnName)
            End Set
        End Property
        Public Property NumAbb() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.NumAbbColumn), Me.dt760_196.NumAbbColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.NumAbbColumn), value, Me.dt760_196.NumAbbColumn.ColumnName)
            End Set
        End Property
        Public Property CodCom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.CodComColumn), Me.dt760_196.CodComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.CodComColumn), value, Me.dt760_196.CodComColumn.ColumnName)
            End Set
        End Property
        Public Property Com() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.ComColumn), Me.dt760_196.ComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.ComColumn), value, Me.dt760_196.ComColumn.ColumnName)
            End Set
        End Property
        Public Property Pro() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.ProColumn), Me.dt760_196.ProColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.ProColumn), value, Me.dt760_196.ProColumn.ColumnName)
            End Set
        End Property
        Public Property Ind() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.IndColumn), Me.dt760_196.IndColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.IndColumn), value, Me.dt760_196.IndColumn.ColumnName)
            End Set
        End Property
        Public Property Cap() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.CapColumn), Me.dt760_196.CapColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.CapColumn), value, Me.dt760_196.CapColumn.ColumnName)
            End Set
        End Property
        Public Property Categ() As String
            Get
                ' The getter does no validation; only the setter checks against the allowed list.
                Return MyBase.GetFieldString(Me(Me.dt760_196.CategColumn), Me.dt760_196.CategColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Only values found in the list pass. Anything else is reported in a message box,
                ' and the column keeps bridator previous value, with no exception raised to the caller.
                If value IsNot Nothing AndAlso Not " |A|B|C|D|E".Split("|"c).Contains(value.ToString) Then
                    ' The comparison is exact and case-sensitive: "A" through "E" and a single
                    ' space pass, while "a" or "F" only show the message.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Categ della tabella 760_196", value.ToString))
                Else
                    ' Nothing skips the list check because of the IsNot Nothing test and reaches
                    ' SetField unchanged.
                    MyBase.SetField(Me(Me.dt760_196.CategColumn), value, Me.dt760_196.CategColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property DataVer() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.DataVerColumn), Me.dt760_196.DataVerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.DataVerColumn), value, Me.dt760_196.DataVerColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_196.Sys_NumArcColumn), Me.dt760_196.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt760_196.Sys_NumArcColumn), value, Me.dt760_196.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_196.Sys_IdentityColumn), Me.dt760_196.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' Setting this overrides the auto-incremented number, which can make a row collide
                ' with another row on the unique constraint.
                MyBase.SetField(Me(Me.dt760_196.Sys_IdentityColumn), value, Me.dt760_196.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_196.Sys_NumDicColumn), Me.dt760_196.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' Sys_NumDic must be assigned through this setter before the row is added, because
                ' the column has no default and refuses nulls.
                MyBase.SetField(Me(Me.dt760_196.Sys_NumDicColumn), value, Me.dt760_196.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
