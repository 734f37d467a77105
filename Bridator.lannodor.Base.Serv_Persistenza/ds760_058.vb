' Compiled only when DEPLOY is not defined, this is a typed DataSet holding a single table named
' 760_058, with a typed table class and a typed row class nested inside it. The parameterless
' constructor builds the columns in code. The serialization constructor instead rebuilds them from
' an XML schema string, merges it in, and then binds the cached column fields through InitVars.
' Row properties reach their column through those cached fields on the owning table and hand the
' value and column name to the base GetField and SetField helpers. So the fields must be bound
' before any row property is used. The four-column primary key created in InitClass is what
' FindByKey searches.
#If Not DEPLOY Then

Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase


#Region " DataSet "
''' <summary>
''' Being Serializable lets the DataSet travel through the SerializationInfo path handled by the
''' protected constructor below; DebuggerStepThrough keeps the debugger from stepping into these
''' members.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_058
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the one typed table. InitClass and InitVars set it, and the _760_058
    ''' property returns it, so it must be rebound whenever the Tables collection is rebuilt, as in
    ''' Clone and deserialization.
    ''' </summary>
    Private dt760_058 As _760_058DataTable
    ''' <summary>
    ''' Builds an empty instance with the schema defined in code rather than read from XML.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '@@@ INIZIO Schema VuotoNO
        InitClass()
        '@@@ FINE Schema VuotoNO
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It restores the schema first and then the data, because
    ''' GetSerializationData at the end needs the tables and columns to already exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The schema arrives as an XML string under the key XmlSchema. When that entry holds
        ' Nothing, the Else branch builds the schema from code instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not strSchema Is Nothing Then
            ' A throwaway DataSet parses the schema so that its name, constraint setting and
            ' tables can be copied onto this instance.
            Dim DS As DataSet = New DataSet()
            DS.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no table named 760_058, nothing typed is added. Merge then brings
            ' in whatever tables the schema has, and InitVars leaves dt760_058 as Nothing.
            If Not DS.Tables("760_058") Is Nothing Then
                ' The typed table is added empty before the merge. Merge matches tables by name,
                ' so it fills this instance instead of adding a plain DataTable, and
                ' MissingSchemaAction.Add brings in bridator columns.
                Me.Tables.Add(New _760_058DataTable(DS.Tables("760_058")))
            End If

            ' The name and the EnforceConstraints flag come from the serialized schema, not from
            ' the values InitClass would set.
            Me.DataSetName = DS.DataSetName
            Me.EnforceConstraints = DS.EnforceConstraints

            ' Passing preserveChanges False and MissingSchemaAction.Add copies the schema's
            ' columns and constraints, including the primary key, into the empty typed table added
            ' above.
            Me.Merge(DS, False, System.Data.MissingSchemaAction.Add)
            ' Runs after Merge, because only then do the named columns exist to be bound to the
            ' cached fields.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Fills in the row data from the serialized stream once the schema is in place.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by table name and then lets the table bind its own column
    ''' fields. Deserialization and Clone both call it after the tables have been rebuilt.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_058 = CType(Me.Tables("760_058"), _760_058DataTable)
        ' The guard covers a schema without a 760_058 table, so that no call is made on Nothing.
        If Not Me.dt760_058 Is Nothing Then
            Me.dt760_058.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Code-defined schema, used by the parameterless constructor and by deserialization when no
    ''' schema string was present.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_058"
        ' With constraints enforced, adding a row that duplicates the four-column key or leaves a
        ' non-null column empty throws instead of being accepted.
        Me.EnforceConstraints = True

        Me.dt760_058 = New _760_058DataTable()
        Me.Tables.Add(dt760_058)

    End Sub

    ''' <summary>
    ''' Returning False tells property-based serializers, such as the designer, not to write the
    ''' Tables collection. The table is rebuilt either by InitClass or by the schema path in the
    ''' serialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        '@@@ INIZIO Schema VuotoNO
        Return False
        '@@@ FINE Schema VuotoNO
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, but for the Relations collection, which this DataSet never
    ''' fills in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        '@@@ INIZIO Schema VuotoNO
        Return False
        '@@@ FINE Schema VuotoNO
    End Function

    ''' <summary>
    ''' Linear scan over the tables that compares each table's exact runtime type with objtype. A
    ''' subclass or base type does not match, and Nothing comes back when no table matches. For
    ''' example, passing GetType(_760_058DataTable) returns the typed table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dtb As DataTable


        For Each dtb In Me.Tables
            If Object.Equals(dtb.GetType(), objtype) Then
                Return CType(dtb, DataTableBase)
            End If
        Next
        Return Nothing

    End Function


    ''' <summary>
    ''' Typed accessor for the cached table. It returns Nothing when deserialization found no
    ''' 760_058 table.
    ''' </summary>
    Public ReadOnly Property _760_058() As _760_058DataTable
        Get
            Return Me.dt760_058
        End Get
    End Property
    ''' <summary>
    ''' The base Clone copies the schema without rows into a new ds760_058, and InitVars then points
    ''' the clone's cached field at the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_058 = CType(MyBase.Clone(), ds760_058)

        cln.InitVars()

        Return cln
    End Function


    ''' <summary>
    ''' Typed wrapper over the 760_058 table. It owns the column definitions, caches each DataColumn
    ''' in a field for the row properties, and makes NewRow produce _760_058Row objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_058DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One cached DataColumn per schema column. The Column properties below return them, and
        ''' each row property reads its column through them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalc_I As DataColumn
        Private dcI1RisPos_11 As DataColumn
        Private dcI2RisNeg_11 As DataColumn
        Private dcI3ImpSos_11 As DataColumn
        Private dcI4RisNeg_11 As DataColumn
        Private dcI1RisPos_12 As DataColumn
        Private dcI2RisNeg_12 As DataColumn
        Private dcAliquota_12 As DataColumn
        Private dcI3ImpSos_12 As DataColumn
        Private dcI4RisNeg_12 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Used when the schema is built in code: InitClass creates the columns, and the base-class
        ''' settings follow.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_058")

            Me.InitClass()
            ' These five settings are repeated in the DataTable-based constructor, so a change to
            ' one constructor has to be made in the other as well.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used during deserialization. It takes only the name of the given table and creates no
        ''' columns, since Merge adds them later and InitVars binds them. The same base-class
        ''' settings are applied here as in the parameterless constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub InitVars()
            ' Columns are looked up by name. A name the table lacks leaves bridator field Nothing, and
            ' the matching row property then fails on use.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCalc_I = MyBase.Columns("Calc_I")
            Me.dcI1RisPos_11 = MyBase.Columns("I1RisPos_11")
            Me.dcI2RisNeg_11 = MyBase.Columns("I2RisNeg_11")
            Me.dcI3ImpSos_11 = MyBase.Columns("I3ImpSos_11")
            Me.dcI4RisNeg_11 = MyBase.Columns("I4RisNeg_11")
            Me.dcI1RisPos_12 = MyBase.Columns("I1RisPos_12")
            Me.dcI2RisNeg_12 = MyBase.Columns("I2RisNeg_12")
            Me.dcAliquota_12 = MyBase.Columns("Aliquota_12")
            Me.dcI3ImpSos_12 = MyBase.Columns("I3ImpSos_12")
            Me.dcI4RisNeg_12 = MyBase.Columns("I4RisNeg_12")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' The column order, types, MaxLength values and the constraint here define the table shape
        ''' that FindByKey and the row properties rely on.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The DataColumn rejects a stored string longer than MaxLength. For example, FLAG and
            ' FlagEdit hold at most one character, DatVar at most 6 and OraVar at most 4.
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
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The PK extended property is only a marker for code that reads ExtendedProperties.
            ' The primary key itself comes from the UniqueConstraint at the end of InitClass.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            ' Calc_I is a 16-bit integer. Its row setter only stores the values 0 and 1.
            Me.dcCalc_I = New DataColumn("Calc_I", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_I)
            Me.dcI1RisPos_11 = New DataColumn("I1RisPos_11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcI1RisPos_11)
            Me.dcI2RisNeg_11 = New DataColumn("I2RisNeg_11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcI2RisNeg_11)
            Me.dcI3ImpSos_11 = New DataColumn("I3ImpSos_11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcI3ImpSos_11)
            Me.dcI4RisNeg_11 = New DataColumn("I4RisNeg_11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcI4RisNeg_11)
            Me.dcI1RisPos_12 = New DataColumn("I1RisPos_12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcI1RisPos_12)
            Me.dcI2RisNeg_12 = New DataColumn("I2RisNeg_12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcI2RisNeg_12)
            ' Aliquota_12 is the only Decimal column; the other numeric columns with the _11 and
            ' _12 suffixes are Int64.
            Me.dcAliquota_12 = New DataColumn("Aliquota_12", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAliquota_12)
            Me.dcI3ImpSos_12 = New DataColumn("I3ImpSos_12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcI3ImpSos_12)
            Me.dcI4RisNeg_12 = New DataColumn("I4RisNeg_12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcI4RisNeg_12)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity cannot be null and is numbered automatically. With seed 1 and step 1,
            ' the first new row gets 1, the next 2, and so on.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic cannot be null and has no default or auto-increment, so it must be set
            ' before the row is added, or the add throws.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)


            ' The last argument True makes this unique constraint the table's primary key over
            ' ChiavePadre, ChiaveCustom, ChiaveMov and Sys_NumArc, in that order. Sys_NumArc is
            ' part of the key even though it has no PK marker. Rows.Find in FindByKey depends on
            ' this key.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_058", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' Each Column property returns the cached field. It is Nothing if InitVars found no column
        ''' with that name.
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
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property Calc_IColumn() As DataColumn
            Get
                Return Me.dcCalc_I
            End Get
        End Property
        Public ReadOnly Property I1RisPos_11Column() As DataColumn
            Get
                Return Me.dcI1RisPos_11
            End Get
        End Property
        Public ReadOnly Property I2RisNeg_11Column() As DataColumn
            Get
                Return Me.dcI2RisNeg_11
            End Get
        End Property
        Public ReadOnly Property I3ImpSos_11Column() As DataColumn
            Get
                Return Me.dcI3ImpSos_11
            End Get
        End Property
        Public ReadOnly Property I4RisNeg_11Column() As DataColumn
            Get
                Return Me.dcI4RisNeg_11
            End Get
        End Property
        Public ReadOnly Property I1RisPos_12Column() As DataColumn
            Get
                Return Me.dcI1RisPos_12
            End Get
        End Property
        Public ReadOnly Property I2RisNeg_12Column() As DataColumn
            Get
                Return Me.dcI2RisNeg_12
            End Get
        End Property
        Public ReadOnly Property Aliquota_12Column() As DataColumn
            Get
                Return Me.dcAliquota_12
            End Get
        End Property
        Public ReadOnly Property I3ImpSos_12Column() As DataColumn
            Get
                Return Me.dcI3ImpSos_12
            End Get
        End Property
        Public ReadOnly Property I4RisNeg_12Column() As DataColumn
            Get
                Return Me.dcI4RisNeg_12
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
        ''' Count is the number of rows in the collection, including rows marked deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Index-based access that casts to the typed row. An index outside 0 to Count - 1 throws
        ''' from the underlying row collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_058Row
            Get
                Return CType(Me.Rows(index), _760_058Row)
            End Get
        End Property
        ''' <summary>
        ''' The base Clone copies the structure into a new typed table, and InitVars rebinds that
        ''' clone's cached fields to its own columns. Without that step, the row properties of the
        ''' clone would not find their columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_058DataTable = CType(MyBase.Clone(), _760_058DataTable)

            cln.InitVars()

            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, which is why the cast to _760_058Row
        ''' succeeds. The row stays detached until Add_760_058Row is called.
        ''' </summary>
        Public Function New_760_058Row() As _760_058Row
            Return CType(Me.NewRow(), _760_058Row)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once and keeps no deleted state, so
        ''' no deletion is left for a later update to see.
        ''' </summary>
        Public Sub Remove_760_058Row(ByVal row As _760_058Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the row against the primary key and the non-null columns, and throws on a
        ''' duplicate key or a missing Sys_NumDic.
        ''' </summary>
        Public Sub Add_760_058Row(ByVal row As _760_058Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the rows as plain objects, so a For Each loop has to cast each item to
        ''' _760_058Row to use the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Override through which every new row, whether from NewRow, Merge or loading, becomes a
        ''' _760_058Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_058Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the DataTable, which uses it, for example, when building
        ''' row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_058Row)
        End Function
        ''' <summary>
        ''' Looks up a row by the four key values in constraint order. It returns Nothing when no
        ''' row matches, and Rows.Find throws if the table has no primary key, as happens when a
        ''' deserialized schema lacked it.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_058Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_058Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reads or writes one column through DataRowBase helpers, passing the
    ''' current cell value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_058Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cached in the constructor so that every property can reach its column
        ''' field.
        ''' </summary>
        Private dt760_058 As _760_058DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' This is cached once. Every property below reads bridator column objects through this
            ' table, so they depend on the table's column fields being bound.
            Me.dt760_058 = CType(Me.Table, _760_058DataTable)

        End Sub

        ''' <summary>
        ''' Reads the current cell through the cached column and passes it and the column name to
        ''' GetFieldString; the setter passes the new value and the name to SetField. The properties
        ''' below follow the same pattern.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_058.FLAGColumn), dt760_058.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_058.FLAGColumn), Value, dt760_058.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_058.DatVarColumn), dt760_058.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_058.DatVarColumn), Value, dt760_058.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_058.OraVarColumn), dt760_058.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_058.OraVarColumn), Value, dt760_058.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_058.FlagEditColumn), dt760_058.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_058.FlagEditColumn), Value, dt760_058.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_058.ChiavePadreColumn), dt760_058.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_058.ChiavePadreColumn), Value, dt760_058.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_058.ChiaveCustomColumn), dt760_058.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_058.ChiaveCustomColumn), Value, dt760_058.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_058.ChiaveMovColumn), dt760_058.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_058.ChiaveMovColumn), Value, dt760_058.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Getter for the Calc_I column through GetFieldShort.
        ''' </summary>
        Public Property Calc_I() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_058.Calc_IColumn), dt760_058.Calc_IColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The value's text must be a substring of 0|1. For a Short, only 0 and 1 pass. For
                ' example, 2 gives "2", which is not found, so the message box appears and the
                ' cell keeps its old value. -1 gives "-1", which is also rejected.
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I della tabella 760_058", Value.ToString))
                    ' Leaving here means SetField is never called, so the rejection is reported
                    ' only through the message box and no exception is raised.
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_058.Calc_IColumn), Value, dt760_058.Calc_IColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless form passes False for the helper's flag. The indexed read-only
        ''' overload below lets callers pass their own value through unchanged.
        ''' </summary>
        Public Property I1RisPos_11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I1RisPos_11Column), dt760_058.I1RisPos_11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_058.I1RisPos_11Column), Value, dt760_058.I1RisPos_11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The same read as the parameterless I1RisPos_11 property, except that bolNegative goes to
        ''' GetFieldlong as given. Each numeric column below has this pair of overloads.
        ''' </summary>
        Public ReadOnly Property I1RisPos_11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I1RisPos_11Column), dt760_058.I1RisPos_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2RisNeg_11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I2RisNeg_11Column), dt760_058.I2RisNeg_11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_058.I2RisNeg_11Column), Value, dt760_058.I2RisNeg_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I2RisNeg_11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I2RisNeg_11Column), dt760_058.I2RisNeg_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3ImpSos_11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I3ImpSos_11Column), dt760_058.I3ImpSos_11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_058.I3ImpSos_11Column), Value, dt760_058.I3ImpSos_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I3ImpSos_11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I3ImpSos_11Column), dt760_058.I3ImpSos_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I4RisNeg_11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I4RisNeg_11Column), dt760_058.I4RisNeg_11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_058.I4RisNeg_11Column), Value, dt760_058.I4RisNeg_11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I4RisNeg_11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I4RisNeg_11Column), dt760_058.I4RisNeg_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I1RisPos_12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I1RisPos_12Column), dt760_058.I1RisPos_12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_058.I1RisPos_12Column), Value, dt760_058.I1RisPos_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I1RisPos_12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I1RisPos_12Column), dt760_058.I1RisPos_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2RisNeg_12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I2RisNeg_12Column), dt760_058.I2RisNeg_12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_058.I2RisNeg_12Column), Value, dt760_058.I2RisNeg_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I2RisNeg_12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I2RisNeg_12Column), dt760_058.I2RisNeg_12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal counterpart of the Long pairs, read through GetFieldDec with the same False
        ''' default and an overload that passes the flag through.
        ''' </summary>
        Public Property Aliquota_12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_058.Aliquota_12Column), dt760_058.Aliquota_12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_058.Aliquota_12Column), Value, dt760_058.Aliquota_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Aliquota_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_058.Aliquota_12Column), dt760_058.Aliquota_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3ImpSos_12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I3ImpSos_12Column), dt760_058.I3ImpSos_12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_058.I3ImpSos_12Column), Value, dt760_058.I3ImpSos_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I3ImpSos_12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I3ImpSos_12Column), dt760_058.I3ImpSos_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I4RisNeg_12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I4RisNeg_12Column), dt760_058.I4RisNeg_12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_058.I4RisNeg_12Column), Value, dt760_058.I4RisNeg_12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I4RisNeg_12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_058.I4RisNeg_12Column), dt760_058.I4RisNeg_12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fourth key column, so changing it on an attached row changes which key
        ''' FindByKey finds it under.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_058.Sys_NumArcColumn), dt760_058.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_058.Sys_NumArcColumn), Value, dt760_058.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter can overwrite the auto-numbered value. Sys_Identity is not part of the unique
        ''' key, so duplicates are not rejected by the table.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_058.Sys_IdentityColumn), dt760_058.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_058.Sys_IdentityColumn), Value, dt760_058.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic must hold a value before the row is added to the table, because the column
        ''' does not allow nulls.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_058.Sys_NumDicColumn), dt760_058.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_058.Sys_NumDicColumn), Value, dt760_058.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
#End Region
#End If
