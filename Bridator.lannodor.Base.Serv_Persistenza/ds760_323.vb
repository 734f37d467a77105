' Defines a typed DataSet with one table named 760_323, which has sixteen columns, a five-column
' primary key and typed row accessors. A new instance builds its schema in InitClass. A
' deserialized instance reads the schema string from SerializationInfo, merges it in, and then
' binds the typed fields through InitVars. The dataset caches its table, the table caches its
' DataColumn objects, and each row caches its table. So whenever columns are created some other
' way, such as by a schema merge or by Clone, InitVars must run before any typed property is used.
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' The serialization constructor below is the one a formatter calls when it rebuilds this object.
''' DebuggerStepThrough makes the debugger step over these members.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_323
    Inherits DataSetBase

    ''' <summary>
    ''' Typed shortcut to the table in Tables, so it must point at the table in this instance's
    ''' Tables collection. It stays Nothing when a deserialized schema holds no table named 760_323.
    ''' </summary>
    Private dt760_323 As _760_323DataTable

    Public Sub New()
        ' Builds the default schema directly, with no schema string involved.
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The schema travels as an XML string under the key XmlSchema. When it is absent, the else
        ' branch falls back to the built-in schema.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If strSchema IsNot Nothing Then
            Dim ds As New DataSet
            Dim schemaReader As New XmlTextReader(New IO.StringReader(strSchema))
            ' With no resolver set, the reader does not fetch any external resource that the
            ' schema text refers to.
            schemaReader.XmlResolver = Nothing
            ds.ReadXmlSchema(schemaReader)
            If ds.Tables("760_323") IsNot Nothing Then
                ' The typed table is created here with its name only and no columns; its columns
                ' arrive with the Merge below.
                Tables.Add(New _760_323DataTable(ds.Tables("760_323")))
            End If
            ' Name and constraint flag are copied from the parsed schema before merging, so the
            ' rebuilt set matches the one that was serialized.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add to the typed table the columns and
            ' constraints it lacks. False means the incoming data does not preserve existing
            ' changes.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must follow the Merge. InitVars looks columns up by name, and before the merge
            ' they do not exist, so every typed column field would stay Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs in both branches, after the tables are in place.
        GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        ' CType gives Nothing when no table has this name. It throws if a table with this name
        ' exists but is not a _760_323DataTable.
        dt760_323 = CType(MyBase.Tables("760_323"), _760_323DataTable)
        If dt760_323 IsNot Nothing Then dt760_323.InitVars()
    End Sub

    Private Sub InitClass()
        DataSetName = "ds760_323"
        ' With constraints enforced, the primary key set in the table's InitClass is checked on
        ' every row add and key change.
        EnforceConstraints = True

        dt760_323 = New _760_323DataTable()
        Tables.Add(dt760_323)
    End Sub
    
    ''' <summary>
    ''' Returning False keeps the Tables collection out of the DataSet's own property serialization;
    ''' the structure is carried by the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same treatment for Relations; this set defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches the exact runtime type, not a base type. For example, GetType(_760_323DataTable)
    ''' returns the table, while GetType(DataTableBase) returns Nothing. The first match wins, and
    ''' Nothing means no table matched.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objtable As DataTable
        For Each objtable In MyBase.Tables
            If Equals(objtable.GetType(), objtype) Then Return CType(objtable, DataTableBase)
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property [_760_323]() As _760_323DataTable
        Get
            Return dt760_323
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        ' The base clone copies structure only, without rows.
        Dim cln As ds760_323 = CType(MyBase.Clone(), ds760_323)
        ' Rebinding by name makes the clone's typed property return the clone's own table.
        cln.InitVars()
        Return cln
    End Function
    
    ''' <summary>
    ''' Typed table class. Its column fields are filled either by InitClass, for a new table, or by
    ''' InitVars, for a table whose columns came from elsewhere.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_323DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column. Row properties read and write through these, so each must refer to
        ''' a column of this same table instance.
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

        Friend Sub New()
            ' The table name set here is the name the dataset's InitVars and the deserialization
            ' path look up.
            MyBase.New("760_323")
            InitClass()
            ' The same base settings are assigned in both constructors, so a table rebuilt from a
            ' schema carries the same values as one built fresh.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Takes only the name of the given table. No columns are created here; a caller must
            ' merge columns in and then call InitVars.
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' A column missing from the table leaves bridator field as Nothing, and the matching row
        ''' property then fails on use.
        ''' </summary>
        Friend Sub InitVars()
            ' Names must match those used in InitClass character for character.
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

        Private Sub InitClass()
            ' Each string column gets a MaxLength, and assigning a longer value throws. For
            ' example, FLAG allows 1 character, so "AB" is rejected; CodFis allows 16.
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
            ' The PK extended property is metadata on the three key columns only and creates no
            ' constraint by itself. The real key is the UniqueConstraint at the end of this
            ' method.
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
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)
            dcFisEst = New DataColumn("FisEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFisEst.MaxLength = 20
            MyBase.Columns.Add(dcFisEst)
            dcDenom1 = New DataColumn("Denom1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenom1.MaxLength = 60
            MyBase.Columns.Add(dcDenom1)
            dcCodRapp = New DataColumn("CodRapp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodRapp.MaxLength = 2
            MyBase.Columns.Add(dcCodRapp)
            dcDesRapp = New DataColumn("DesRapp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDesRapp.MaxLength = 60
            MyBase.Columns.Add(dcDesRapp)
            ' Provenienza is Int16, so it has no MaxLength, and the row property reads it with
            ' GetFieldShort.
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is numbered by the table itself. With seed 1 and step 1, the first new
            ' row gets 1, the next 2, and so on within this table instance.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and rejects DBNull, so a row must have it set before
            ' Add_760_323Row, or the add throws.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' True marks this constraint as the primary key over five columns: ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom, Sys_NumArc and Sys_Identity. That makes these
            ' columns non-nullable and lets Rows.Find work in FindByKey. Two rows may share the
            ' first four values as long as Sys_Identity differs.
            Constraints.Add(New UniqueConstraint("Uqc760_323", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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
        
        Public ReadOnly Property FisEstColumn() As DataColumn
            Get
                Return dcFisEst
            End Get
        End Property
        
        Public ReadOnly Property Denom1Column() As DataColumn
            Get
                Return dcDenom1
            End Get
        End Property
        
        Public ReadOnly Property CodRappColumn() As DataColumn
            Get
                Return dcCodRapp
            End Get
        End Property
        
        Public ReadOnly Property DesRappColumn() As DataColumn
            Get
                Return dcDesRapp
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
        ''' Counts rows in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index is zero-based and throws when out of range. The cast holds because
        ''' NewRowFromBuilder creates every row of this table as a _760_323Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_323Row
            Get
                Return CType(Rows(index), _760_323Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            ' The base clone copies columns and constraints into a new instance of this type. The
            ' clone's field references are then rebuilt from its own columns by InitVars.
            Dim cln As _760_323DataTable = CType(MyBase.Clone(), _760_323DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached, so it is not in Rows and not yet checked against constraints,
        ''' until it is passed to Add_760_323Row.
        ''' </summary>
        Public Function New_760_323Row() As _760_323Row
            Return CType(MyBase.NewRow(), _760_323Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row from the collection entirely rather than marking it Deleted,
        ''' so the removal does not appear among pending changes.
        ''' </summary>
        Public Sub Remove_760_323Row(ByVal row As _760_323Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Constraint checks happen here. A duplicate five-part key, or a null in a key column or
        ''' in Sys_NumDic, makes the add throw and leaves the table unchanged.
        ''' </summary>
        Public Sub Add_760_323Row(ByVal row As _760_323Row)
            Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Lets For Each run over the table itself. Items come back as Object and need a cast to
        ''' _760_323Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function
        
        ''' <summary>
        ''' This override and GetRowType make NewRow, Rows and the indexer produce _760_323Row, so
        ''' the casts in this class hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_323Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_323Row)
        End Function
        
         ''' <summary>
         ''' Arguments are passed in the same order as the primary-key columns at the end of
         ''' InitClass. Find returns Nothing when no row matches all five values.
         ''' </summary>
         Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _760_323Row
           ' Find compares values by column type, so a key string that differs in case or length
           ' from the stored value will not match.
           return CType(MyBase.Rows.Find(new Object() { ChiavePadreDic,  ChiavePadreCustom,  ChiaveCustom,  Sys_NumArc,  Sys_Identity }),_760_323Row)
        End Function  
    End Class

    ''' <summary>
    ''' Typed row class whose properties each pair one column of the parent table with a base-class
    ''' get or set helper, passing the column name along with the value.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_323Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached parent table, set once in the constructor and used by every property to reach its
        ''' DataColumn.
        ''' </summary>
        Private dt760_323 As _760_323DataTable

        ''' <summary>
        ''' The typed table is cached once so that each property can reach bridator column without
        ''' casting again.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because NewRowFromBuilder in _760_323DataTable creates these rows for
            ' that table.
            dt760_323 = CType(Table, _760_323DataTable)
        End Sub
        
        
        ''' <summary>
        ''' Each string property reads through GetFieldString and writes through SetField. The
        ''' column's MaxLength still applies on write.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_323.FLAGColumn), dt760_323.FLAGColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.FLAGColumn), Value, dt760_323.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_323.DatVarColumn), dt760_323.DatVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.DatVarColumn), Value, dt760_323.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_323.OraVarColumn), dt760_323.OraVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.OraVarColumn), Value, dt760_323.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_323.FlagEditColumn), dt760_323.FlagEditColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.FlagEditColumn), Value, dt760_323.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_323.ChiavePadreDicColumn), dt760_323.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.ChiavePadreDicColumn), Value, dt760_323.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_323.ChiavePadreCustomColumn), dt760_323.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.ChiavePadreCustomColumn), Value, dt760_323.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_323.ChiaveCustomColumn), dt760_323.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.ChiaveCustomColumn), Value, dt760_323.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt760_323.CodFisColumn), dt760_323.CodFisColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.CodFisColumn), Value, dt760_323.CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property FisEst() As String
            Get
                Return GetFieldString(Me(dt760_323.FisEstColumn), dt760_323.FisEstColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.FisEstColumn), Value, dt760_323.FisEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property Denom1() As String
            Get
                Return GetFieldString(Me(dt760_323.Denom1Column), dt760_323.Denom1Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.Denom1Column), Value, dt760_323.Denom1Column.ColumnName)
            End Set
        End Property
        
        Public Property CodRapp() As String
            Get
                Return GetFieldString(Me(dt760_323.CodRappColumn), dt760_323.CodRappColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.CodRappColumn), Value, dt760_323.CodRappColumn.ColumnName)
            End Set
        End Property
        
        Public Property DesRapp() As String
            Get
                Return GetFieldString(Me(dt760_323.DesRappColumn), dt760_323.DesRappColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.DesRappColumn), Value, dt760_323.DesRappColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Uses GetFieldShort because the column is Int16. Values outside the Int16 range cannot
        ''' reach this setter, since the parameter is already Int16.
        ''' </summary>
        Public Property Provenienza() As Int16
            Get
                Return GetFieldShort(Me(dt760_323.ProvenienzaColumn), dt760_323.ProvenienzaColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.ProvenienzaColumn), Value, dt760_323.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_323.Sys_NumArcColumn), dt760_323.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.Sys_NumArcColumn), Value, dt760_323.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Normally the table assigns this value by auto-increment. Setting it by hand changes part
        ''' of the primary key and is checked against the unique constraint.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_323.Sys_IdentityColumn), dt760_323.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.Sys_IdentityColumn), Value, dt760_323.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Because the column rejects DBNull, this must be assigned on every new row before the row
        ''' is added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_323.Sys_NumDicColumn), dt760_323.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_323.Sys_NumDicColumn), Value, dt760_323.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
