' Defines a typed ADO.NET DataSet with one table, "760_230", whose fourteen columns, primary key
' and typed row accessors are all fixed in code. A new set runs its InitClass, which creates the
' table; the table's InitClass then builds the columns and key. The table's InitVars keeps its
' cached DataColumn fields pointed at the live columns, and each typed row reads and writes values
' through those fields and the base class's GetField/SetField helpers. When the set is
' deserialized or cloned, the columns come from a schema or a copy rather than from InitClass. The
' set's InitVars, which calls the table's InitVars, must therefore run before any accessor is
' used.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable allows binary serialization, which is rebuilt through the protected constructor
''' taking SerializationInfo further down; the set exposes its single table both through the typed
''' _760_230 property and through GetTabellaByType.
''' </summary>
<Serializable(), _
     System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_230
        Inherits DataSetBase

#Region "Definizione Tabelle del DataSet"

#Region "Tabella: 760_230"

        ''' <summary>
        ''' Typed table for "760_230": it creates its own columns when built fresh, hands out typed
        ''' rows through NewRowFromBuilder, and can be enumerated directly with For Each, yielding
        ''' its rows.
        ''' </summary>
        <System.Diagnostics.DebuggerStepThrough()> _
        Public Class _760_230DataTable
            Inherits DataTableBase
            Implements System.Collections.IEnumerable

            ''' <summary>
            ''' Cached column references used by every typed accessor; they are set either by
            ''' InitClass when the columns are created or by InitVars when the columns already
            ''' exist, and stay Nothing until one of the two has run.
            ''' </summary>
            Private dcFLAG As DataColumn
            Private dcDatVar As DataColumn
            Private dcOraVar As DataColumn
            Private dcFlagEdit As DataColumn
            Private dcChiavePadreDic As DataColumn
            Private dcChiavePadreCustom As DataColumn
            Private dcChiaveCustom As DataColumn
            Private dcCodFis As DataColumn
            Private dcData As DataColumn
            Private dcAcc1 As DataColumn
            Private dcAcc2 As DataColumn
            Private dcSys_NumArc As DataColumn
            Private dcSys_Identity As DataColumn
            Private dcSys_NumDic As DataColumn

            ''' <summary>
            ''' Fresh construction: InitClass runs first so the columns and key exist, then the same
            ''' five base properties as in the other constructor are assigned.
            ''' </summary>
            Friend Sub New()
                MyBase.New("760_230")
                Me.InitClass()
                Me.NomeDatabase = "BNSTUDIO-2023"
                Me.YearForDbUnico = "2023"
                Me.Schema = ""
                Me.OrdineAggiornamento = 0
                Me.ProgramNs = "lannodor"
            End Sub

            ''' <summary>
            ''' Used only when rebuilding from a serialized schema: only the name is taken from the
            ''' given table, no columns are created here, and the column fields stay Nothing until
            ''' the set's Merge adds the columns and InitVars binds them. These five property values
            ''' must stay identical to those in the parameterless constructor, or a deserialized
            ''' table would differ from a fresh one.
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
            ''' Looks up each column by name in the table's current Columns collection; a name that
            ''' is absent leaves its field Nothing, and any accessor that uses that field then
            ''' fails.
            ''' </summary>
            Friend Sub InitVars()
                Me.dcFLAG = Me.Columns("FLAG")
                Me.dcDatVar = Me.Columns("DatVar")
                Me.dcOraVar = Me.Columns("OraVar")
                Me.dcFlagEdit = Me.Columns("FlagEdit")
                Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
                Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
                Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
                Me.dcCodFis = Me.Columns("CodFis")
                Me.dcData = Me.Columns("Data")
                Me.dcAcc1 = Me.Columns("Acc1")
                Me.dcAcc2 = Me.Columns("Acc2")
                Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
                Me.dcSys_Identity = Me.Columns("Sys_Identity")
                Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
            End Sub

            ''' <summary>
            ''' Builds the fourteen columns in a fixed order and then the primary key; the key's
            ''' column references must come from the fields set just above, so the order of these
            ''' steps matters.
            ''' </summary>
            Private Sub InitClass()
                Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
                ' MaxLength is enforced on assignment: with a limit of 1, assigning "X" succeeds
                ' while "XY" raises an ArgumentException, and the same applies to each string
                ' column with its own limit.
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
                ' The "PK" marker is only an extended property for code that reads it; it does not
                ' itself create a key. Only three of the five key columns carry it, because
                ' Sys_NumArc and Sys_Identity are made key columns by the constraint below without
                ' it.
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

                Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
                Me.dcCodFis.MaxLength = 11
                Me.Columns.Add(Me.dcCodFis)

                Me.dcData = New DataColumn("Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
                Me.dcData.MaxLength = 8
                Me.Columns.Add(Me.dcData)

                ' Acc1 and Acc2 are Int64 with no MaxLength and allow DBNull, so a new row starts
                ' with them unset.
                Me.dcAcc1 = New DataColumn("Acc1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.dcAcc1)

                Me.dcAcc2 = New DataColumn("Acc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.dcAcc2)

                Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                Me.dcSys_NumArc.MaxLength = 3
                Me.Columns.Add(Me.dcSys_NumArc)

                ' Local identity counter: the first new row in a fresh table gets 1, the next 2,
                ' and so on. Null is refused, so the column is always filled either by the counter
                ' or by an explicit value.
                Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                Me.dcSys_Identity.AllowDBNull = False
                Me.dcSys_Identity.AutoIncrement = True
                Me.dcSys_Identity.AutoIncrementSeed = 1
                Me.dcSys_Identity.AutoIncrementStep = 1
                Me.Columns.Add(Me.dcSys_Identity)

                ' Not nullable and with no default or counter, so while constraints are enforced a
                ' row must have Sys_NumDic assigned before it is added to the table.
                Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                Me.dcSys_NumDic.AllowDBNull = False
                Me.Columns.Add(Me.dcSys_NumDic)

                ' Passing True makes this constraint the table's primary key, in the column order
                ' listed, which FindByKey depends on. Because rows created here get distinct
                ' Sys_Identity values, two such rows may share the other four key values without a
                ' violation.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_230", New DataColumn() {Me.dcChiavePadreDic, _
                                Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

            End Sub

            ''' <summary>
            ''' Read-only views of the cached column fields; each returns Nothing until InitClass or
            ''' InitVars has run.
            ''' </summary>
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

            Public ReadOnly Property CodFisColumn() As DataColumn
                Get
                    Return Me.dcCodFis
                End Get
            End Property

            Public ReadOnly Property DataColumn() As DataColumn
                Get
                    Return Me.dcData
                End Get
            End Property

            Public ReadOnly Property Acc1Column() As DataColumn
                Get
                    Return Me.dcAcc1
                End Get
            End Property

            Public ReadOnly Property Acc2Column() As DataColumn
                Get
                    Return Me.dcAcc2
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
            ''' Counts every entry in Rows, including rows that are marked Deleted but not yet
            ''' accepted.
            ''' </summary>
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' Cast to the typed row; the table creates its rows through NewRowFromBuilder, so the
            ''' cast holds for them, and an index outside 0 to Count - 1 raises an
            ''' IndexOutOfRangeException.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As _760_230Row
                Get
                    Return CType(Me.Rows(index), _760_230Row)
                End Get
            End Property

            ''' <summary>
            ''' The base Clone copies the columns by value. InitVars then rebinds the fields by name
            ''' to the clone's own columns, so bridator accessors do not read the source table's columns.
            ''' </summary>
            Public Overrides Function Clone() As DataTable
                Dim obj As _760_230DataTable
                obj = CType(MyBase.Clone(), _760_230DataTable)
                obj.InitVars()
                Return obj
            End Function

            ''' <summary>
            ''' The row returned is detached: it is not in Rows and not counted until it is passed
            ''' to Add_760_230Row.
            ''' </summary>
            Public Function New_760_230Row() As _760_230Row
                Return CType(Me.NewRow, _760_230Row)
            End Function

            ''' <summary>
            ''' Rows.Remove drops the row from the collection outright instead of marking it
            ''' Deleted, so the removal is not kept as a pending change for a later update.
            ''' </summary>
            Public Sub Remove_760_230Row(ByVal row As _760_230Row)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Adding checks the row against the primary key and the non-null columns, so a
            ''' duplicate key or an unset Sys_NumDic is rejected here while constraints are
            ''' enforced.
            ''' </summary>
            Public Sub Add_760_230Row(ByVal row As _760_230Row)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Enumerates Rows itself, so For Each over the table yields the typed rows as Object
            ''' and each one needs a cast before its typed properties can be used.
            ''' </summary>
            Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator()
            End Function

            ''' <summary>
            ''' Called by NewRow and by loads into the table, so every row this table creates is a
            ''' _760_230Row and the casts in Item and New_760_230Row succeed.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _760_230Row(builder)
            End Function

            ''' <summary>
            ''' Reports the typed row class to the DataTable machinery that creates and copies rows.
            ''' </summary>
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_760_230Row)
            End Function

            ''' <summary>
            ''' Rows.Find matches the values by position against the primary key columns, so they
            ''' must be given in key order; when no row matches, the result is Nothing.
            ''' </summary>
            Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_230Row
                Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_230Row)
            End Function

        End Class

        ''' <summary>
        ''' Typed row whose properties read and write cells through the owning table's cached
        ''' columns, passing the column name to the base helpers together with the cell value.
        ''' </summary>
        <System.Diagnostics.DebuggerStepThrough()> _
        Public Class _760_230Row
            Inherits DataRowBase

            ''' <summary>
            ''' The owning table, cast once at construction; every accessor goes through its column
            ''' fields, so those fields must be bound before any property is used.
            ''' </summary>
            Private dt760_230 As _760_230DataTable

            ''' <summary>
            ''' The table is known once the builder has run, and it stays the same for the row's
            ''' lifetime, so caching it here is enough.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.dt760_230 = CType(Me.Table, _760_230DataTable)
            End Sub

            ''' <summary>
            ''' Every string property follows this pattern: the getter passes the current cell and
            ''' column name to GetFieldString, and the setter passes the cell, the new value and the
            ''' name to SetField, where the column's MaxLength still applies.
            ''' </summary>
            Public Property FLAG() As String
                Get
                    Return Me.GetFieldString(Me(Me.dt760_230.FLAGColumn), Me.dt760_230.FLAGColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Of String)(Me(Me.dt760_230.FLAGColumn), value, Me.dt760_230.FLAGColumn.ColumnName)
                End Set
            End Property

            Public Property DatVar() As String
                Get
                    Return Me.GetFieldString(Me(Me.dt760_230.DatVarColumn), Me.dt760_230.DatVarColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Of String)(Me(Me.dt760_230.DatVarColumn), value, Me.dt760_230.DatVarColumn.ColumnName)
                End Set
            End Property

            Public Property OraVar() As String
                Get
                    Return Me.GetFieldString(Me(Me.dt760_230.OraVarColumn), Me.dt760_230.OraVarColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Of String)(Me(Me.dt760_230.OraVarColumn), value, Me.dt760_230.OraVarColumn.ColumnName)
                End Set
            End Property

            Public Property FlagEdit() As String
                Get
                    Return Me.GetFieldString(Me(Me.dt760_230.FlagEditColumn), Me.dt760_230.FlagEditColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Of String)(Me(Me.dt760_230.FlagEditColumn), value, Me.dt760_230.FlagEditColumn.ColumnName)
                End Set
            End Property

            Public Property ChiavePadreDic() As String
                Get
                    Return Me.GetFieldString(Me(Me.dt760_230.ChiavePadreDicColumn), Me.dt760_230.ChiavePadreDicColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Of String)(Me(Me.dt760_230.ChiavePadreDicColumn), value, Me.dt760_230.ChiavePadreDicColumn.ColumnName)
                End Set
            End Property

            Public Property ChiavePadreCustom() As String
                Get
                    Return Me.GetFieldString(Me(Me.dt760_230.ChiavePadreCustomColumn), Me.dt760_230.ChiavePadreCustomColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Of String)(Me(Me.dt760_230.ChiavePadreCustomColumn), value, Me.dt760_230.ChiavePadreCustomColumn.ColumnName)
                End Set
            End Property

            Public Property ChiaveCustom() As String
                Get
                    Return Me.GetFieldString(Me(Me.dt760_230.ChiaveCustomColumn), Me.dt760_230.ChiaveCustomColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Of String)(Me(Me.dt760_230.ChiaveCustomColumn), value, Me.dt760_230.ChiaveCustomColumn.ColumnName)
                End Set
            End Property

            Public Property CodFis() As String
                Get
                    Return Me.GetFieldString(Me(Me.dt760_230.CodFisColumn), Me.dt760_230.CodFisColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Of String)(Me(Me.dt760_230.CodFisColumn), value, Me.dt760_230.CodFisColumn.ColumnName)
                End Set
            End Property

            Public Property Data() As String
                Get
                    Return Me.GetFieldString(Me(Me.dt760_230.DataColumn), Me.dt760_230.DataColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Of String)(Me(Me.dt760_230.DataColumn), value, Me.dt760_230.DataColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' The plain getter is the same read as the overload below, with its flag fixed to
            ''' False.
            ''' </summary>
            Public Property Acc1() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_230.Acc1Column), Me.dt760_230.Acc1Column.ColumnName, False)
                End Get
                Set(ByVal value As Long)
                    Me.SetField(Of Long)(Me(Me.dt760_230.Acc1Column), value, Me.dt760_230.Acc1Column.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' A read-only overload that passes the caller's bolNegative flag unchanged to
            ''' GetFieldlong; Acc2 offers the same pair.
            ''' </summary>
            Public ReadOnly Property Acc1(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_230.Acc1Column), Me.dt760_230.Acc1Column.ColumnName, bolNegative)
                End Get
            End Property

            Public Property Acc2() As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_230.Acc2Column), Me.dt760_230.Acc2Column.ColumnName, False)
                End Get
                Set(ByVal value As Long)
                    Me.SetField(Of Long)(Me(Me.dt760_230.Acc2Column), value, Me.dt760_230.Acc2Column.ColumnName)
                End Set
            End Property

            Public ReadOnly Property Acc2(ByVal bolNegative As Boolean) As Long
                Get
                    Return Me.GetFieldlong(Me(Me.dt760_230.Acc2Column), Me.dt760_230.Acc2Column.ColumnName, bolNegative)
                End Get
            End Property

            Public Property Sys_NumArc() As String
                Get
                    Return Me.GetFieldString(Me(Me.dt760_230.Sys_NumArcColumn), Me.dt760_230.Sys_NumArcColumn.ColumnName)
                End Get
                Set(ByVal value As String)
                    Me.SetField(Of String)(Me(Me.dt760_230.Sys_NumArcColumn), value, Me.dt760_230.Sys_NumArcColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Writing this property overrides the counter value for this row, and since the column
            ''' is part of the key, duplicates then become possible.
            ''' </summary>
            Public Property Sys_Identity() As Integer
                Get
                    Return Me.GetFieldInt(Me(Me.dt760_230.Sys_IdentityColumn), Me.dt760_230.Sys_IdentityColumn.ColumnName)
                End Get
                Set(ByVal value As Integer)
                    Me.SetField(Of Integer)(Me(Me.dt760_230.Sys_IdentityColumn), value, Me.dt760_230.Sys_IdentityColumn.ColumnName)
                End Set
            End Property

            Public Property Sys_NumDic() As Integer
                Get
                    Return Me.GetFieldInt(Me(Me.dt760_230.Sys_NumDicColumn), Me.dt760_230.Sys_NumDicColumn.ColumnName)
                End Get
                Set(ByVal value As Integer)
                    Me.SetField(Of Integer)(Me(Me.dt760_230.Sys_NumDicColumn), value, Me.dt760_230.Sys_NumDicColumn.ColumnName)
                End Set
            End Property

        End Class

#End Region

#End Region

#Region "Costructors & Initializers, Shadows"

        ''' <summary>
        ''' The set's reference to its single table; it is reassigned by InitClass or by InitVars
        ''' and is Nothing when a deserialized schema had no "760_230" table.
        ''' </summary>
        Private dt760_230 As _760_230DataTable

        ''' <summary>
        ''' A fresh set always gets its table and enforced constraints from InitClass.
        ''' </summary>
        Public Sub New()
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Rebuilds the set from binary serialization: the "XmlSchema" entry gives the table shape,
        ''' and GetSerializationData then fills the data.
        ''' </summary>
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
            ' With no schema in the stream, the set is built fresh as in the parameterless
            ' constructor, and the data is still read afterwards.
            If Not (strSchema Is Nothing) Then
                Dim ds As DataSet = New DataSet
                Dim xmlReader As New Xml.XmlTextReader(New System.IO.StringReader(strSchema))
                ' Clearing the resolver keeps the schema reader from fetching resources referenced
                ' from inside the schema text.
                xmlReader.XmlResolver = Nothing
                ds.ReadXmlSchema(xmlReader)
                ' The typed table is added only when the schema names "760_230"; otherwise the set
                ' has no such table and the _760_230 property returns Nothing afterwards.
                If Not (ds.Tables("760_230") Is Nothing) Then Me.Tables.Add(New _760_230DataTable(ds.Tables("760_230")))
                Me.DataSetName = ds.DataSetName
                Me.EnforceConstraints = ds.EnforceConstraints
                ' MissingSchemaAction.Add copies the columns and constraints from the schema into
                ' the empty typed table. This table was built without InitClass, so this is where
                ' bridator columns come from.
                Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
                ' Must follow the Merge, since the columns it binds exist only after the schema
                ' has been merged in.
                Me.InitVars()
            Else
                Me.InitClass()
            End If
            ' Reads the serialized row data into the tables that now exist; it comes last so that
            ' the columns and the key are already in place.
            Me.GetSerializationData(info, context)
        End Sub

        ''' <summary>
        ''' Finds the table by name rather than keeping the old reference, so after Clone or
        ''' deserialization the field points at this set's own table, whose columns are then
        ''' rebound.
        ''' </summary>
        Friend Sub InitVars()
            Me.dt760_230 = CType(Me.Tables("760_230"), _760_230DataTable)
            If Not (Me.dt760_230 Is Nothing) Then Me.dt760_230.InitVars()
        End Sub

        ''' <summary>
        ''' Fixed set name, enforced constraints, and one new typed table whose own constructor
        ''' builds the columns.
        ''' </summary>
        Private Sub InitClass()
            Me.DataSetName = "ds760_230"
            Me.EnforceConstraints = True
            Me.dt760_230 = New _760_230DataTable()
            Me.Tables.Add(Me.dt760_230)
        End Sub

        ''' <summary>
        ''' Returning False keeps the Tables and Relations collections from being serialized as
        ''' properties; the table is rebuilt from the schema and created by InitClass instead.
        ''' </summary>
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return False
        End Function

        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return False
        End Function

        ''' <summary>
        ''' Linear scan over the tables returning the first one whose runtime type is exactly
        ''' objtype; derived types do not match, and Nothing comes back when none does. For example,
        ''' GetType(_760_230DataTable) returns this set's table.
        ''' </summary>
        Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
            Dim dt As DataTable
            For Each dt In Me.Tables
                ' The type match is exact, so the cast below can fail only if objtype is not a
                ' DataTableBase type, in which case an InvalidCastException is raised.
                If Equals(dt.GetType(), objtype) Then
                    Return CType(dt, DataTableBase)
                End If
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' Returns the cached field, so it is only current after InitClass or InitVars has run on
        ''' this instance.
        ''' </summary>
        Public ReadOnly Property _760_230() As _760_230DataTable
            Get
                Return Me.dt760_230
            End Get
        End Property

        ''' <summary>
        ''' Without InitVars the clone's field could still refer to the source set's table;
        ''' rebinding by name makes the typed property and row accessors use the clone's own table.
        ''' </summary>
        Public Overrides Function Clone() As DataSet
            Dim cln As ds760_230 = CType(MyBase.Clone(), ds760_230)
            cln.InitVars()
            Return cln
        End Function

#End Region

End Class
