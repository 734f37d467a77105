' Defines a typed ADO.NET DataSet holding one table, "760_192", of sixteen columns, plus a typed
' row class whose properties read and write those columns through helper methods of the base row
' class. The dataset builds its table in InitClass, or rebuilds it from a serialized XML schema,
' and then binds its cached fields with InitVars. The table in turn builds its columns and a
' five-column unique key in its own InitClass, or rebinds existing columns by name in InitVars.
' Rows are always created through the table's NewRowFromBuilder, so every row in it is a
' _760_192Row whose properties reach columns through the table's cached DataColumn fields. The key
' lets FindByKey look up a single row.
Imports  Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_192
    Inherits  Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed table; set by InitClass for a new dataset or by InitVars after deserialization
    ''' or cloning, and returned by the _760_192 property.
    ''' </summary>
    Private dt760_192 As _760_192DataTable

#Region "DataTables"
#Region "760_192DataTable"
    '''-----------------------------------------------------------------------------
    ''' <summary>
    ''' Represents the strongly named DataTable class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public class _760_192DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Column Definition"
        ''' <summary>
        ''' Each column field is set twice over the table's life cycles: InitClass creates and adds
        ''' the column, while InitVars rebinds the field by name to a column that already exists, as
        ''' in clones and deserialized tables.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcFisEst As DataColumn
        Private dcDenom1 As DataColumn
        Private dcCodRapp As DataColumn
        Private dcDesRapp As DataColumn
        Private dcProvenienza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

#Region "Costructors & Initialization"
        ''' <summary>
        ''' Builds the full schema first, then sets the base-class persistence settings; the name
        ''' passed to the base must stay "760_192" because the dataset looks the table up by that
        ''' exact name.
        ''' </summary>
        Friend  Sub New()
            MyBase.New("760_192")
            InitClass()
            Me.NomeDatabase="BNSTUDIO-2023"
            Me.YearForDbUnico="2023"
            Me.Schema = "" 
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Takes only the name from the given table and creates no columns, so the caller must add
        ''' the columns (the dataset's Merge does) and then call InitVars before any field or row
        ''' property is used.
        ''' </summary>
        Friend  Sub New(table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase="BNSTUDIO-2023"
            Me.YearForDbUnico="2023"
            Me.Schema = "" 
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Binds each field to the column of the same name; a name missing from Columns leaves that
        ''' field Nothing, and any row property using it then fails.
        ''' </summary>
        Friend  Sub InitVars()	
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodFis = MyBase.Columns("CodFis")
            dcFisEst = MyBase.Columns("FisEst")
            dcDenom1 = MyBase.Columns("Denom1")
            dcCodRapp = MyBase.Columns("CodRapp")
            dcDesRapp = MyBase.Columns("DesRapp")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        ''' <summary>
        ''' Creates the columns in the order FLAG through Sys_NumDic, sets each MaxLength so that
        ''' assigning a longer string to a cell is rejected by ADO.NET, and finishes with the unique
        ''' key.
        ''' </summary>
        Private  Sub  InitClass() 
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
            ' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom carry a "PK" extended property
            ' for the base classes, while the unique constraint below also includes Sys_NumArc and
            ' Sys_Identity.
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
            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFis)
            Me.dcFisEst = New DataColumn("FisEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFisEst.MaxLength = 20
            MyBase.Columns.Add(Me.dcFisEst)
            Me.dcDenom1 = New DataColumn("Denom1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDenom1.MaxLength = 60
            MyBase.Columns.Add(Me.dcDenom1)
            Me.dcCodRapp = New DataColumn("CodRapp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodRapp.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodRapp)
            Me.dcDesRapp = New DataColumn("DesRapp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDesRapp.MaxLength = 60
            MyBase.Columns.Add(Me.dcDesRapp)
            ' Provenienza is the only Int16 column, read back through GetFieldShort in the row
            ' class.
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is numbered by ADO.NET when a row is created: with seed 1 and step 1 a
            ' fresh table gives 1 to the first row and 2 to the next.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull=False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has no default and rejects DBNull, so a row must be given a value before
            ' it is added.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull=False
            MyBase.Columns.Add(Me.dcSys_NumDic)
			
            ' The final True marks the constraint as the primary key, which sets the table's
            ' PrimaryKey to these five columns in this order; FindByKey depends on that order, and
            ' adding a row whose five values repeat an existing row's is rejected.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_192", New DataColumn() { dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity }, True))
        End Sub

#End Region

#Region "Column Public Property"
             
            ''' <summary>
            ''' Exposes the cached column object, which the row properties use both as the cell
            ''' index and for its ColumnName.
            ''' </summary>
            Public ReadOnly  Property FLAGColumn() As DataColumn
                Get 	
                    Return Me.dcFLAG
                End Get
            End Property
            Public ReadOnly  Property DatVarColumn() As DataColumn
                Get 	
                    Return Me.dcDatVar
                End Get
            End Property
            Public ReadOnly  Property OraVarColumn() As DataColumn
                Get 	
                    Return Me.dcOraVar
                End Get
            End Property
            Public ReadOnly  Property FlagEditColumn() As DataColumn
                Get 	
                    Return Me.dcFlagEdit
                End Get
            End Property
            Public ReadOnly  Property ChiavePadreDicColumn() As DataColumn
                Get 	
                    Return Me.dcChiavePadreDic
                End Get
            End Property
            Public ReadOnly  Property ChiavePadreCustomColumn() As DataColumn
                Get 	
                    Return Me.dcChiavePadreCustom
                End Get
            End Property
            Public ReadOnly  Property ChiaveCustomColumn() As DataColumn
                Get 	
                    Return Me.dcChiaveCustom
                End Get
            End Property
            Public ReadOnly  Property CodFisColumn() As DataColumn
                Get 	
                    Return Me.dcCodFis
                End Get
            End Property
            Public ReadOnly  Property FisEstColumn() As DataColumn
                Get 	
                    Return Me.dcFisEst
                End Get
            End Property
            Public ReadOnly  Property Denom1Column() As DataColumn
                Get 	
                    Return Me.dcDenom1
                End Get
            End Property
            Public ReadOnly  Property CodRappColumn() As DataColumn
                Get 	
                    Return Me.dcCodRapp
                End Get
            End Property
            Public ReadOnly  Property DesRappColumn() As DataColumn
                Get 	
                    Return Me.dcDesRapp
                End Get
            End Property
            Public ReadOnly  Property ProvenienzaColumn() As DataColumn
                Get 	
                    Return Me.dcProvenienza
                End Get
            End Property
            Public ReadOnly  Property Sys_NumArcColumn() As DataColumn
                Get 	
                    Return Me.dcSys_NumArc
                End Get
            End Property
            Public ReadOnly  Property Sys_IdentityColumn() As DataColumn
                Get 	
                    Return Me.dcSys_Identity
                End Get
            End Property
            Public ReadOnly  Property Sys_NumDicColumn() As DataColumn
                Get 	
                    Return Me.dcSys_NumDic
                End Get
            End Property
#End Region

#Region "Properties"
        ''' <summary>
        ''' Counts every row in the Rows collection, whatever its RowState.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Casts the row at the given position; the cast succeeds because NewRowFromBuilder makes
        ''' every row a _760_192Row, and an index past the end raises the Rows collection's
        ''' out-of-range error.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_192Row
            Get
                Return CType(MyBase.Rows(index), _760_192Row)
            End Get
        End Property
#End Region

#Region "Public Methods"
        ''' <summary>
        ''' The base clone copies only the schema into a new table, so InitVars must rebind the
        ''' fields to the copy's columns; otherwise the copy's rows would read the original's
        ''' columns.
        ''' </summary>
        Public  Overrides Function Clone() As DataTable
            Dim cln As _760_192DataTable = CType(MyBase.Clone, _760_192DataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row that already has its Sys_Identity value; it belongs to the table
        ''' only after Add_760_192Row.
        ''' </summary>
        Public  Function New_760_192Row() As _760_192Row
            Return CType(Me.NewRow, _760_192Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so the removal is not seen as a pending change.
        ''' </summary>
        Public  Sub Remove_760_192Row(row As _760_192Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the unique five-column key and the non-null Sys_Identity and Sys_NumDic
        ''' columns, and rejects the row if any check fails.
        ''' </summary>
        Public  Sub Add_760_192Row(row As _760_192Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table itself; each item is a DataRow that can be cast to
        ''' _760_192Row.
        ''' </summary>
        Public  Function GetEnumerator() As System.Collections.IEnumerator  _
            Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' ADO.NET calls this for every new row, including rows built while merging or loading
        ''' data, which is what makes the casts to _760_192Row elsewhere hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New _760_192Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_192Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the key's column order; Rows.Find returns Nothing when no row
        ''' matches, and the cast keeps Nothing as Nothing. For example, passing the stored
        ''' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom and Sys_NumArc with Sys_Identity 1
        ''' returns the first row created in a fresh table.
        ''' </summary>
        Public Function FindByKey( ChiavePadreDic As String , ChiavePadreCustom As String , ChiaveCustom As String , Sys_NumArc As String , Sys_Identity As Int32 ) As _760_192Row
            Return CType(Me.Rows.Find(New Object() {  ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_192Row)
        End Function 

			
#End Region
    End Class
    '''-----------------------------------------------------------------------------
    ''' <summary>
    ''' Represents strongly named DataRow class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_192Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Typed owner table, set in the constructor and used by every property to reach its
        ''' column.
        ''' </summary>
        Private dt760_192 As _760_192DataTable

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached so the properties can reach bridator column fields. This relies
            ' on rows being built through _760_192DataTable.
            Me.dt760_192 = CType(Me.Table, _760_192DataTable)
        End Sub

            ''' <summary>
            ''' Each getter passes the raw cell and the column name to a helper from the base row
            ''' class, which turns the cell into the property's type; each setter passes the current
            ''' cell, the new value and the column name to SetField.
            ''' </summary>
            Public  Property FLAG() As String
                Get
                    Return GetFieldString(Me(Me.dt760_192.FLAGColumn), dt760_192.FLAGColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.FLAGColumn), value, dt760_192.FLAGColumn.ColumnName)
                End Set
            End Property
            Public  Property DatVar() As String
                Get
                    Return GetFieldString(Me(Me.dt760_192.DatVarColumn), dt760_192.DatVarColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.DatVarColumn), value, dt760_192.DatVarColumn.ColumnName)
                End Set
            End Property
            Public  Property OraVar() As String
                Get
                    Return GetFieldString(Me(Me.dt760_192.OraVarColumn), dt760_192.OraVarColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.OraVarColumn), value, dt760_192.OraVarColumn.ColumnName)
                End Set
            End Property
            Public  Property FlagEdit() As String
                Get
                    Return GetFieldString(Me(Me.dt760_192.FlagEditColumn), dt760_192.FlagEditColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.FlagEditColumn), value, dt760_192.FlagEditColumn.ColumnName)
                End Set
            End Property
            ''' <summary>
            ''' This property and the next two feed the unique key, so changing them changes the
            ''' arguments FindByKey needs and can clash with another row's key.
            ''' </summary>
            Public  Property ChiavePadreDic() As String
                Get
                    Return GetFieldString(Me(Me.dt760_192.ChiavePadreDicColumn), dt760_192.ChiavePadreDicColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.ChiavePadreDicColumn), value, dt760_192.ChiavePadreDicColumn.ColumnName)
                End Set
            End Property
            Public  Property ChiavePadreCustom() As String
                Get
                    Return GetFieldString(Me(Me.dt760_192.ChiavePadreCustomColumn), dt760_192.ChiavePadreCustomColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.ChiavePadreCustomColumn), value, dt760_192.ChiavePadreCustomColumn.ColumnName)
                End Set
            End Property
            Public  Property ChiaveCustom() As String
                Get
                    Return GetFieldString(Me(Me.dt760_192.ChiaveCustomColumn), dt760_192.ChiaveCustomColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.ChiaveCustomColumn), value, dt760_192.ChiaveCustomColumn.ColumnName)
                End Set
            End Property
            Public  Property CodFis() As String
                Get
                    Return GetFieldString(Me(Me.dt760_192.CodFisColumn), dt760_192.CodFisColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.CodFisColumn), value, dt760_192.CodFisColumn.ColumnName)
                End Set
            End Property
            Public  Property FisEst() As String
                Get
                    Return GetFieldString(Me(Me.dt760_192.FisEstColumn), dt760_192.FisEstColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.FisEstColumn), value, dt760_192.FisEstColumn.ColumnName)
                End Set
            End Property
            Public  Property Denom1() As String
                Get
                    Return GetFieldString(Me(Me.dt760_192.Denom1Column), dt760_192.Denom1Column.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.Denom1Column), value, dt760_192.Denom1Column.ColumnName)
                End Set
            End Property
            Public  Property CodRapp() As String
                Get
                    Return GetFieldString(Me(Me.dt760_192.CodRappColumn), dt760_192.CodRappColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.CodRappColumn), value, dt760_192.CodRappColumn.ColumnName)
                End Set
            End Property
            Public  Property DesRapp() As String
                Get
                    Return GetFieldString(Me(Me.dt760_192.DesRappColumn), dt760_192.DesRappColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.DesRappColumn), value, dt760_192.DesRappColumn.ColumnName)
                End Set
            End Property
            ''' <summary>
            ''' Reads through GetFieldShort to match the column's Int16 type.
            ''' </summary>
            Public  Property Provenienza() As Short
                Get
                    Return GetFieldShort(Me(Me.dt760_192.ProvenienzaColumn), dt760_192.ProvenienzaColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.ProvenienzaColumn), value, dt760_192.ProvenienzaColumn.ColumnName)
                End Set
            End Property
            ''' <summary>
            ''' Sys_NumArc is the fourth key column; a value longer than three characters is
            ''' rejected by the column's MaxLength.
            ''' </summary>
            Public  Property Sys_NumArc() As String
                Get
                    Return GetFieldString(Me(Me.dt760_192.Sys_NumArcColumn), dt760_192.Sys_NumArcColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.Sys_NumArcColumn), value, dt760_192.Sys_NumArcColumn.ColumnName)
                End Set
            End Property
            ''' <summary>
            ''' Setting this replaces the number ADO.NET assigned when the row was created, and
            ''' because the value is part of the key it can collide with another row's value.
            ''' </summary>
            Public  Property Sys_Identity() As Int32
                Get
                    Return GetFieldInt(Me(Me.dt760_192.Sys_IdentityColumn), dt760_192.Sys_IdentityColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.Sys_IdentityColumn), value, dt760_192.Sys_IdentityColumn.ColumnName)
                End Set
            End Property
            ''' <summary>
            ''' Writes to a column that rejects DBNull, so it must be set before the row is added.
            ''' </summary>
            Public  Property Sys_NumDic() As Int32
                Get
                    Return GetFieldInt(Me(Me.dt760_192.Sys_NumDicColumn), dt760_192.Sys_NumDicColumn.ColumnName)
                End Get
                Set
                    Me.SetField(Me(Me.dt760_192.Sys_NumDicColumn), value, dt760_192.Sys_NumDicColumn.ColumnName)
                End Set
            End Property

    End Class
#End Region
#End Region

    ''' <summary>
    ''' Builds a new empty dataset with its one typed table through InitClass.
    ''' </summary>
    Public Sub  New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization constructor: rebuilds the schema from the stored "XmlSchema" entry when it
    ''' has a value, otherwise builds the default schema, and only then reads the row data.
    ''' </summary>
    Protected Sub  New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' info.GetValue throws when the entry is absent, so the Else branch runs only when the
        ' stored value itself is Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema",GetType(System.String)),string)

        If Not strSchema Is Nothing Then
            Dim ds As DataSet = new DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Wraps the schema's table in a typed table that has no columns yet; a schema without
            ' a "760_192" table adds nothing here, leaving dt760_192 Nothing after InitVars.
            If  Not (ds.Tables( "760_192" ) Is Nothing) _
            Then MyBase.Tables.Add(New _760_192DataTable(ds.Tables( "760_192" )))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merging the schema-only dataset with MissingSchemaAction.Add copies the columns into
            ' the typed table added above, which must come before InitVars binds the column fields
            ' by name.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars
        Else
            InitClass()
        End If	
        ' Row data is read only after the table and bridator columns exist.
        Me.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Rebinds the dataset's cached table and, through the table's InitVars, its column fields; a
    ''' missing table is skipped, so the _760_192 property then returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_192 = CType(MyBase.Tables("760_192"),_760_192DataTable)
        If  Not(Me.dt760_192) Is Nothing  _
        Then Me.dt760_192.InitVars()
    End Sub

    ''' <summary>
    ''' Constraints are enforced from the start, so the unique key and non-null rules are checked as
    ''' soon as rows are added.
    ''' </summary>
    Private  Sub InitClass()
        Me.DataSetName = "ds760_192"
        Me.EnforceConstraints = true
        Me.dt760_192 = New _760_192DataTable()
        MyBase.Tables.Add(Me.dt760_192)
    End Sub
    ''' <summary>
    ''' Returning False tells the DataSet not to persist its Tables collection, which InitClass
    ''' rebuilds on construction.
    ''' </summary>
    Protected  Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Likewise returns False for Relations; this dataset defines none.
    ''' </summary>
    Protected  Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Compares exact runtime types, so a base type such as DataTableBase matches nothing here; it
    ''' returns the first table of the given type, or Nothing when there is none. For example,
    ''' GetType(_760_192DataTable) returns the dataset's one table.
    ''' </summary>
    Public Function GetTabellaByType( objtype As System.Type) As DataTableBase
        For Each objTabella As DataTable In MyBase.Tables
            If Object.Equals(objTabella.GetType , objtype) Then Return CType(objTabella, DataTableBase)
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the cached table rather than searching Tables, so it reflects the last InitClass or
    ''' InitVars call.
    ''' </summary>
    ReadOnly Public  Property _760_192  () As _760_192DataTable
        Get
            Return Me.dt760_192
        End Get
    End Property

    ''' <summary>
    ''' Rebinds dt760_192 and bridator column fields to the copy's table.
    ''' </summary>
    Public  Overrides Function Clone() As DataSet
        ' MyBase.Clone copies the schema into a new ds760_192, and the cast relies on the clone
        ' keeping this dataset's runtime type.
        Dim cln As ds760_192 = CType(MyBase.Clone, ds760_192)
        cln.InitVars
        Return cln
    End Function


End Class
