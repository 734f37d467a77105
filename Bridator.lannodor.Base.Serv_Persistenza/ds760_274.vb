' Defines a typed DataSet with one table, 760_274, of thirteen columns, together with typed table
' and row classes over it. A fresh DataSet builds the table through InitClass. The serialization
' constructor instead rebuilds it from a stored schema and then calls InitVars to bind the cached
' column fields, so whenever columns come from somewhere other than InitClass, InitVars has to run
' after they arrive. Rows are made through the table's NewRowFromBuilder override, so each row is
' a _760_274Row. Each row caches its typed table and reads or writes every column through
' base-class field helpers, passing the column's current value and its name.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_274
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed view of the single table; it stays valid only while InitClass or InitVars has
    ''' been the last thing to set it for the current Tables collection.
    ''' </summary>
    Private dt760_274 As _760_274DataTable

    ''' <summary>
    ''' A fresh instance gets its schema entirely from InitClass, with no loading or merging.
    ''' </summary>
    Public Sub New()

        Me.InitClass()

    End Sub

    ''' <summary>
    ''' The serialization ctor.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' A serialized instance may carry its schema under the "XmlSchema" entry; when that entry
        ' is Nothing, the type's own InitClass layout is used instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' The schema is read into a throwaway DataSet first, so its table can be wrapped in
            ' the typed class before anything reaches this instance.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not ds.Tables("760_274") Is Nothing) Then
                ' The wrapping constructor copies only the name, not the columns, so the typed
                ' table is added empty under the same name; the Merge below then matches it by
                ' name and pours the columns into this typed instance rather than into a plain
                ' DataTable.
                Me.Tables.Add(New _760_274DataTable(ds.Tables("760_274")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings across every column and any extra table found in the
            ' schema. This must come before InitVars, because the typed table has no columns until
            ' the merge.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Loads the serialized row data into the tables now in place, whichever branch built them.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name. If no table named 760_274 exists, the field becomes
    ''' Nothing and the column binding step is skipped.
    ''' </summary>
    Friend Overloads Sub InitVars()

        dt760_274 = CType(Me.Tables("760_274"), _760_274DataTable)
        If (Not dt760_274 Is Nothing) Then
            dt760_274.InitVars()
        End If

    End Sub

    Private Overloads Sub InitClass()

        Me.DataSetName = "ds760_274"
        ' With constraints enforced, the five-column primary key built by the table's InitClass is
        ' checked on every add or change.
        Me.EnforceConstraints = True

        dt760_274 = New _760_274DataTable
        Me.Tables.Add(dt760_274)

    End Sub

    ''' <summary>
    ''' Returning False marks the Tables collection as not needing property serialization, because
    ''' the tables are always rebuilt by InitClass or by the serialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Matches on the exact runtime type through Object.Equals, so a table whose type derives from
    ''' objtype is not returned. Without any exact match the result is Nothing; for example, passing
    ''' GetType(_760_274DataTable) returns the table built in InitClass.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim table As DataTable
        For Each table In Me.Tables
            If [Object].Equals(table.GetType, objtype) Then Return CType(table, DataTableBase)
        Next
        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so it reflects the last InitClass or InitVars
    ''' call.
    ''' </summary>
    Public ReadOnly Property _760_274() As _760_274DataTable
        Get
            Return Me.dt760_274
        End Get
    End Property

    Public Overrides Function Clone() As DataSet

        Dim cln As ds760_274 = CType(MyBase.Clone, ds760_274)
        ' The clone needs bridator own table field, so InitVars rebinds it by name to the clone's
        ' Tables collection.
        cln.InitVars()

        Return cln

    End Function

    ''' <summary>
    ''' Typed table holding the thirteen columns. Each column field is reachable through a matching
    ''' read-only property, and rows are added, removed and found through typed helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_274DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodFis As DataColumn
        Private dcImporto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used for fresh instances: InitClass creates the columns here, before the base-class
        ''' settings are assigned.
        ''' </summary>
        Friend Sub New()

            MyBase.New("760_274")
            Me.InitClass()
            ' These five base-class settings are identical in both constructors, so a change to
            ' one constructor needs the same change in the other.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Takes only the table's name. Columns are expected to arrive later (through the DataSet's
        ''' Merge), and InitVars binds them afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)

            MyBase.New(table.TableName)

            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Each lookup uses the exact column name given in InitClass, so renaming a column there
        ''' requires the same rename here.
        ''' </summary>
        Friend Overloads Sub InitVars()

            ' Column fields are bound by name, so a column missing from a loaded schema leaves bridator
            ' field Nothing and bridator typed accessors fail.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcCalcolo = Me.Columns("Calcolo")
            Me.dcCodFis = Me.Columns("CodFis")
            Me.dcImporto = Me.Columns("Importo")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

        Private Overloads Sub InitClass()

            ' String columns get a MaxLength, and DataColumn rejects any longer value. For
            ' example, assigning the seven characters "ABCDEFG" to DatVar, whose limit is 6,
            ' throws instead of truncating.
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
            ' Only the three Chiave columns carry the "PK" extended property. The constraint at
            ' the end of InitClass also puts Sys_NumArc and Sys_Identity into the primary key.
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

            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 11
            Me.Columns.Add(Me.dcCodFis)

            Me.dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImporto)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)

            ' Sys_Identity numbers rows within the table starting at 1 and stepping by 1, so the
            ' first two rows created get 1 and 2. This keeps primary keys apart when the other
            ' four key values repeat.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and refuses nulls, so a row added without setting it is
            ' rejected when it is added.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)

            ' The final True makes this constraint the table's primary key, which also makes all
            ' five key columns non-nullable. FindByKey relies on it: rows ("A","B","C","D",1) and
            ' ("A","B","C","D",2) can coexist because they differ only in Sys_Identity.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_274", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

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

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return Me.dcImporto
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
        ''' Counts every row in the Rows collection, including rows marked deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index goes straight to Rows, so an index outside 0 to Count - 1 throws; the cast
        ''' always succeeds because NewRowFromBuilder only makes _760_274Row instances.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_274Row
            Get
                Return CType(Me.Rows(index), _760_274Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable

            ' The clone needs bridator own column fields, so InitVars rebinds them by name to the
            ' clone's Columns collection.
            Dim cln As _760_274DataTable = CType(MyBase.Clone, _760_274DataTable)
            cln.InitVars()

            Return cln

        End Function

        ''' <summary>
        ''' The row comes back detached. It takes part in key and constraint checks only after
        ''' Add_760_274Row.
        ''' </summary>
        Public Function New_760_274Row() As _760_274Row
            Return CType(Me.NewRow, _760_274Row)
        End Function

        Public Sub Remove_760_274Row(ByVal row As _760_274Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding enforces the primary key and the non-null columns, so a duplicate five-part key
        ''' or an unset Sys_NumDic fails here.
        ''' </summary>
        Public Sub Add_760_274Row(ByVal row As _760_274Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the raw Rows collection, so items arrive typed as Object and need a cast to
        ''' _760_274Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every row the table creates, including those made by NewRow and by loading, passes
        ''' through here, which is what makes the typed casts elsewhere safe to rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_274Row(builder)
        End Function

        ''' <summary>
        ''' Lets the base table build arrays of the typed row class rather than plain DataRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_274Row)
        End Function

        ''' <summary>
        ''' The values must follow the primary-key order set in InitClass: ChiavePadreDic,
        ''' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. When nothing matches,
        ''' Rows.Find returns Nothing and so does this method.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_274Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_274Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row. Every property passes the column's current value and its name to a base-class
    ''' helper rather than touching the value directly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_274Row
        Inherits DataRowBase

        Private dt760_274 As _760_274DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached so that every property can reach bridator column object without
            ' casting again.
            Me.dt760_274 =  CType(Me.Table,_760_274DataTable)
        End Sub

        ''' <summary>
        ''' String properties read through GetFieldString and write through SetField, always
        ''' addressing the column object cached on the typed table.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_274.FLAGColumn), Me.dt760_274.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_274.FLAGColumn), Value, Me.dt760_274.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_274.DatVarColumn), Me.dt760_274.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_274.DatVarColumn), Value, Me.dt760_274.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_274.OraVarColumn), Me.dt760_274.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_274.OraVarColumn), Value, Me.dt760_274.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_274.FlagEditColumn), Me.dt760_274.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_274.FlagEditColumn), Value, Me.dt760_274.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_274.ChiavePadreDicColumn), Me.dt760_274.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_274.ChiavePadreDicColumn), Value, Me.dt760_274.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_274.ChiavePadreCustomColumn), Me.dt760_274.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_274.ChiavePadreCustomColumn), Value, Me.dt760_274.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_274.ChiaveCustomColumn), Me.dt760_274.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_274.ChiaveCustomColumn), Value, Me.dt760_274.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calcolo is stored as Int16, so values outside -32768 to 32767 cannot be assigned.
        ''' </summary>
        Public Property Calcolo() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_274.CalcoloColumn), Me.dt760_274.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_274.CalcoloColumn), Value, Me.dt760_274.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_274.CodFisColumn), Me.dt760_274.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_274.CodFisColumn), Value, Me.dt760_274.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Importo() As Int64
            Get
                ' The plain getter passes False as the third argument, so it behaves like the
                ' indexed Importo with bolNegative set to False.
                Return Me.GetFieldlong(Me(Me.dt760_274.ImportoColumn), Me.dt760_274.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_274.ImportoColumn), Value, Me.dt760_274.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as the Importo property above, but lets the caller choose the flag passed to
        ''' GetFieldlong. The property is read-only, so writes go through the plain Importo
        ''' property.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_274.ImportoColumn), Me.dt760_274.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_274.Sys_NumArcColumn), Me.dt760_274.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_274.Sys_NumArcColumn), Value, Me.dt760_274.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is normally filled by auto-increment. Setting it by hand changes part of
        ''' the primary key and can collide with an existing row.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_274.Sys_IdentityColumn), Me.dt760_274.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_274.Sys_IdentityColumn), Value, Me.dt760_274.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter goes through GetFieldInt like Sys_Identity; the column itself refuses nulls,
        ''' so the row must be given a value before it is added.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_274.Sys_NumDicColumn), Me.dt760_274.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_274.Sys_NumDicColumn), Value, Me.dt760_274.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
