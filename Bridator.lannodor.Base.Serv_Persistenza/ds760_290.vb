' Defines a typed ADO.NET dataset that holds one table named "760_290", along with that table's
' typed table class and typed row class. The dataset either builds the table through InitClass or,
' on deserialization, rebuilds it from a stored XML schema, and in both cases it keeps a reference
' to the table in a field. The table in turn keeps its fifteen DataColumn objects in fields, and
' InitVars must rebind those fields whenever the table is built from a schema or cloned. Rows are
' created through the table's NewRowFromBuilder override, so each row holds its owning typed table
' and reads and writes every value through those cached columns and the base helpers
' GetFieldString, GetFieldlong, GetFieldShort, GetFieldInt and SetField.
Imports Bridator.Framework.Base.Serv_DefBase
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_290
    Inherits DataSetBase
    ''' <summary>
    ''' The cached typed table is set by InitClass or InitVars and returned by the _760_290
    ''' property, so it must be refreshed whenever the Tables collection is replaced, as Clone does.
    ''' </summary>
    Private dt760_290 As _760_290DataTable
    
    ''' <summary>
    ''' The parameterless constructor builds the table with all its columns and its primary key.
    ''' </summary>
    Public Sub New()
        MyBase.New
        InitClass
    End Sub
    
    ''' <summary>
    ''' This is the deserialization constructor. When the stream carries an "XmlSchema" entry, the
    ''' table is rebuilt from that schema rather than from InitClass, so the schema stored at
    ''' serialization time decides which columns exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If Not strSchema Is Nothing Then
            ' A scratch dataset parses the schema so that its table can seed the typed table. The
            ' typed constructor used here copies only the table name, and the columns arrive
            ' through the Merge below.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not ds.Tables("760_290") Is Nothing) Then
                Me.Tables.Add(New _760_290DataTable(ds.Tables("760_290")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge add the schema's columns and constraints to the
            ' typed table, which was created empty. InitVars must run after this step, because
            ' before it there are no columns to bind.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        ' This runs on both branches, after the tables exist, so the base DataSet can load the
        ' serialized content into them.
        Me.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' If a table named "760_290" exists but is not a _760_290DataTable, the CType throws
    ''' InvalidCastException. If the table is absent, the field becomes Nothing and the table-level
    ''' InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_290 = CType(Tables("760_290"),_760_290DataTable)
        If (Not (dt760_290)Is Nothing)  Then
            dt760_290.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds760_290"
        ' With constraints enforced, the primary key added by the table's InitClass rejects null
        ' or duplicate key values as soon as rows are added.
        Me.EnforceConstraints = true
        dt760_290 = New _760_290DataTable
        Me.Tables.Add(dt760_290)
    End Sub
    
    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps both collections out of
    ''' designer-driven serialization, because the constructors rebuild them instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    ''' <summary>
    ''' A linear scan returns the first table whose runtime type is exactly objtype, so a derived
    ''' type does not match. It returns Nothing when no table matches, including when the collection
    ''' is empty. The Finally block disposes the enumerator even when Return leaves from inside the
    ''' loop.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dtLoc As DataTable
        Dim tabEnume As Global.System.Collections.IEnumerator = Nothing
        Try 
            tabEnume = Me.Tables.GetEnumerator
            Do While tabEnume.MoveNext
                dtLoc = CType(tabEnume.Current,DataTable)
                If (object.Equals(dtLoc.GetType(),objtype)) Then
                    ' This line is reached only on an exact type match, so the cast fails with
                    ' InvalidCastException only when objtype is a DataTable type that does not
                    ' derive from DataTableBase.
                    Return DirectCast(dtLoc, DataTableBase)
                End If
            Loop
        Finally
            If TypeOf tabEnume Is IDisposable Then
                DirectCast(tabEnume,IDisposable).Dispose
            End If
        End Try
        Return Nothing
    End Function
    
    ''' <summary>
    ''' This returns the cached field rather than doing a fresh lookup, so it is Nothing after
    ''' deserialization when the schema had no "760_290" table.
    ''' </summary>
    Public ReadOnly Property _760_290() As _760_290DataTable
        Get
            Return dt760_290
        End Get
    End Property
    
    ''' <summary>
    ''' Repoints the cached table and bridator column fields at the clone's own table, so the clone's
    ''' accessors do not use this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds As ds760_290 = CType(MyBase.Clone,ds760_290)
        ds.InitVars
        Return ds
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_290DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' These column fields are filled by InitClass or InitVars. Every typed column accessor and
        ''' row property reads through them, so they must match the columns currently in Columns.
        ''' </summary>
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcChiaveMov As DataColumn
        
        Private dcCodFis As DataColumn
        
        Private dcGEIE As DataColumn
        
        Private dcUltDed As DataColumn
        
        Private dcProvenienza As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        ''' <summary>
        ''' This constructor builds the full column set and then sets the same five base properties
        ''' as the other constructor. A change to any of these values has to be made in both
        ''' constructors.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_290")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' Only the name is copied from the given table, so no columns are created here. The column
        ''' fields stay Nothing until columns are added and InitVars runs, as the dataset's
        ''' deserialization constructor does.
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
        ''' Binds the cached column fields by name. A column missing from the table leaves bridator field
        ''' Nothing, and only bridator accessor fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCodFis = MyBase.Columns("CodFis")
            dcGEIE = MyBase.Columns("GEIE")
            dcUltDed = MyBase.Columns("UltDed")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        ''' <summary>
        ''' Columns are added in a fixed order, which also becomes their ordinal order in the table.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' String columns enforce MaxLength on assignment. With a limit of 1, setting FLAG to
            ' "AB" raises ArgumentException instead of truncating the value.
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
            ' The "PK" tag lives only in ExtendedProperties, and ADO.NET does not act on it.
            ' Sys_NumArc gets no tag even though it is part of the key built at the end of
            ' InitClass.
            dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(dcChiaveMov)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)
            ' This Int64 column, the next Int64 column and the Int16 column have no default, so a
            ' new row holds DBNull in them until they are set.
            dcGEIE = New DataColumn("GEIE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGEIE)
            dcUltDed = New DataColumn("UltDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcUltDed)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' This is a non-null counter local to this table. In a freshly built table, new rows
            ' receive 1, 2, 3 and so on, independent of any value stored in a database.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = false
            dcSys_Identity.AutoIncrement = true
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' This column is also non-null, but it has no default and no auto-increment. Every row
            ' must therefore have Sys_NumDic assigned before Rows.Add, or NoNullAllowedException
            ' is thrown.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(dcSys_NumDic)
            ' The True argument makes these five columns the table's primary key, which makes them
            ' non-null and is what lets FindByKey call Rows.Find. Adding a second row with the
            ' same five values, such as two rows whose five key fields are all "A", raises
            ' ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_290", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, true))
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
        
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property
        
        Public ReadOnly Property GEIEColumn() As DataColumn
            Get
                Return dcGEIE
            End Get
        End Property
        
        Public ReadOnly Property UltDedColumn() As DataColumn
            Get
                Return dcUltDed
            End Get
        End Property
        
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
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
        ''' This counts every row in Rows, including rows marked Deleted whose deletion has not yet
        ''' been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast is not checked. An index outside 0 to Count - 1 raises IndexOutOfRangeException
        ''' from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_290Row
            Get
                Return CType(Me.Rows(index),_760_290Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The clone's column fields are rebound to bridator own columns, for the same reason as the
        ''' dataset Clone.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _760_290DataTable = CType(MyBase.Clone,_760_290DataTable)
            dt.InitVars
            Return dt
        End Function
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is a typed row with this table's
        ''' schema. The row stays detached until Add_760_290Row adds it.
        ''' </summary>
        Public Function New_760_290Row() As _760_290Row
            Return CType(Me.NewRow,_760_290Row)
        End Function
        
        ''' <summary>
        ''' Rows.Remove drops the row outright rather than marking it Deleted, so no pending
        ''' deletion remains in the table's change tracking.
        ''' </summary>
        Public Sub Remove_760_290Row(ByVal row As _760_290Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_290Row(ByVal row As _760_290Row)
            ' The non-null and primary-key rules are checked at this point, so a row missing
            ' Sys_NumDic or repeating an existing key fails here.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' This yields the rows as DataRow items in collection order, and callers cast each one to
        ''' _760_290Row.
        ''' </summary>
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Together with GetRowType, this makes every row the table creates or loads a _760_290Row,
        ''' which the indexer's and FindByKey's casts rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_290Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_290Row)
        End Function
        
        ''' <summary>
        ''' The arguments must follow the key's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, ChiaveMov, Sys_NumArc. The method returns Nothing when no row has that
        ''' combination.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, _
                    ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_290Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}),_760_290Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_290Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Properties read the column fields of this table on every access, so a later InitVars on
        ''' the table also takes effect for rows that already exist.
        ''' </summary>
        Private dt760_290 As _760_290DataTable
        
        ''' <summary>
        ''' Caches the owning typed table so every property reaches bridator column through the typed
        ''' accessors.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_290 = CType(Me.Table,_760_290DataTable)
        End Sub
        
        ''' <summary>
        ''' Every property below follows this pattern. The getter passes the row's current cell
        ''' value and the column name to a base helper that returns the typed value. The setter
        ''' passes the current cell, the new value and the column name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_290.FLAGColumn), Me.dt760_290.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_290.FLAGColumn), value, Me.dt760_290.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_290.DatVarColumn), Me.dt760_290.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_290.DatVarColumn), value, Me.dt760_290.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_290.OraVarColumn), Me.dt760_290.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_290.OraVarColumn), value, Me.dt760_290.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_290.FlagEditColumn), Me.dt760_290.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_290.FlagEditColumn), value, Me.dt760_290.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_290.ChiavePadreDicColumn), Me.dt760_290.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                ' Changing a key column on a row already in the table is checked against the
                ' primary key, so a value that duplicates another row's full key raises
                ' ConstraintException.
                Me.SetField(Me(Me.dt760_290.ChiavePadreDicColumn), value, Me.dt760_290.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_290.ChiavePadreCustomColumn), Me.dt760_290.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_290.ChiavePadreCustomColumn), value, Me.dt760_290.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_290.ChiaveCustomColumn), Me.dt760_290.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_290.ChiaveCustomColumn), value, Me.dt760_290.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_290.ChiaveMovColumn), Me.dt760_290.ChiaveMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_290.ChiaveMovColumn), value, Me.dt760_290.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_290.CodFisColumn), Me.dt760_290.CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_290.CodFisColumn), value, Me.dt760_290.CodFisColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The parameterless getter passes False as the flag to GetFieldlong. The read-only
        ''' overload below lets the caller pass its own flag instead.
        ''' </summary>
        Public Property GEIE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_290.GEIEColumn), Me.dt760_290.GEIEColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_290.GEIEColumn), value, Me.dt760_290.GEIEColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This performs the same read as GEIE but with the caller's bolNegative flag, and it has
        ''' no setter. UltDed has the same pair of properties.
        ''' </summary>
        Public ReadOnly Property GEIE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_290.GEIEColumn), Me.dt760_290.GEIEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property UltDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_290.UltDedColumn), Me.dt760_290.UltDedColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_290.UltDedColumn), value, Me.dt760_290.UltDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UltDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_290.UltDedColumn), Me.dt760_290.UltDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Provenienza() As Short
            Get
                ' Unlike the two Int64 columns, this Int16 column has no overload that takes a
                ' flag.
                Return Me.GetFieldShort(Me(Me.dt760_290.ProvenienzaColumn), Me.dt760_290.ProvenienzaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_290.ProvenienzaColumn), value, Me.dt760_290.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_290.Sys_NumArcColumn), Me.dt760_290.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_290.Sys_NumArcColumn), value, Me.dt760_290.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The setter can overwrite the auto-increment value, and no constraint on this column
        ''' stops two rows from sharing a value.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_290.Sys_IdentityColumn), Me.dt760_290.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_290.Sys_IdentityColumn), value, Me.dt760_290.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This value has to be set on every new row before the row is added, because the column
        ''' rejects nulls and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_290.Sys_NumDicColumn), Me.dt760_290.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_290.Sys_NumDicColumn), value, Me.dt760_290.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
