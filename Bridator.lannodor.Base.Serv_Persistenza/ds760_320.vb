' Defines a typed DataSet with a single table named "760_320" and a nested row type whose
' properties read and write each column by name. The schema comes from one of two sources. The
' parameterless constructor builds it in code through InitClass. The deserialization constructor
' rebuilds it from a stored XML schema and then calls InitVars. Both the DataSet and the table
' cache references to their tables and columns in fields, and every row property reads through
' those fields. Any path that creates tables or columns outside InitClass must therefore call
' InitVars afterwards.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' The protected constructor taking SerializationInfo and StreamingContext is what lets a
''' serialized instance be restored as this type rather than as a plain DataSet. DebuggerStepThrough
''' makes the debugger step over this class's code.
''' </summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_320
    Inherits DataSetBase


#Region "Metodi public"
    ''' <summary>
    ''' On this path InitClass assigns the table field directly, so no InitVars call is needed.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. It rebuilds the schema first, then binds the cached fields, and only
    ''' then loads the data, because that data needs the columns to exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' With Option Strict Off, the Object returned by GetValue is converted to String
        ' implicitly. GetValue throws if no "XmlSchema" entry was stored, so the Else branch runs
        ' only when the stored value is Nothing.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New DataSet
            ' Only the schema is read here, so the temporary DataSet has tables and columns but no
            ' rows.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            ' The table constructor that takes a DataTable copies only the name, so the table
            ' starts with no columns. If the stored schema has no "760_320" table, none is added
            ' and the cached field stays Nothing.
            If Not (ds.Tables("760_320") Is Nothing) Then _
                Tables.Add(New _760_320DataTable(ds.Tables("760_320")))
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add supplies the columns and constraints that the
            ' empty typed table lacks, taking them from the schema read above.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must follow Merge: before it, the column lookups in the table's InitVars would
            ' find nothing and leave every column field Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data into the tables that now have their full schema, so it has
        ' to stay after the schema rebuild.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Binds the cached table field by name. If the table is missing, the field is Nothing and the
    ''' table-level binding is skipped rather than failing.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_320 = Me.Tables("760_320")
        If Not (Me.dt760_320 Is Nothing) Then
            Me.dt760_320.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema in code: the set name, constraint enforcement, and the one typed table,
    ''' whose own constructor adds the columns and key.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_320"
        ' With EnforceConstraints on, the table's unique key is checked whenever rows are added or
        ' changed.
        EnforceConstraints = True

        'tables
        Me.dt760_320 = New _760_320DataTable
        Tables.Add(dt760_320)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization. The tables
    ''' are recreated by the constructors instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same applies to Relations. This set defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Walks the tables in order and returns the first one whose runtime type equals objtype
    ''' exactly, so a subclass or base type does not match. The implicit narrowing from DataTable to
    ''' DataTableBase relies on Option Strict Off.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim objDataTable As DataTable
        For Each objDataTable In Me.Tables
            If objDataTable.GetType.Equals(objtype) Then
                GetTabellaByType = objDataTable
                Exit Function
            End If
        Next objDataTable
        ' Reached only when no table matched, including when the set has no tables at all.
        GetTabellaByType = Nothing
    End Function
#End Region


#Region "Dichiarazione datatables"
    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so it is Nothing until InitClass or InitVars
    ''' has set it.
    ''' </summary>
    Public ReadOnly Property _760_320() As _760_320DataTable
        Get
            Return Me.dt760_320
        End Get
    End Property

#End Region

#Region "Dichiarazioni variabili"
    ''' <summary>
    ''' Shared by the table property, InitVars and Clone, and kept in step with Tables("760_320").
    ''' </summary>
    Private dt760_320 As _760_320DataTable
#End Region

#Region "Definizione DataTable"
    ''' <summary>
    ''' The cast holds because the base Clone creates an instance of the same runtime type. InitVars
    ''' then makes the clone's cached fields refer to the clone's own tables.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_320 = CType(MyBase.Clone, ds760_320)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table holding twenty columns and a five-column primary key. It is enumerable over its
    ''' rows and creates only _760_320Row rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_320DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
#Region "Dichiarazioni variabili per colonne"
        ''' <summary>
        ''' Cached column references used by the column properties and, through them, by every row
        ''' property. They are filled either by InitClass or by InitVars.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_X As DataColumn
        Private dcX4_Anno As DataColumn
        Private dcX4_DiffIVA As DataColumn
        Private dcX4_DiffCre As DataColumn
        Private dcX4_IvaPrec As DataColumn
        Private dcX4_IvaIrr As DataColumn
        Private dcX4_IvaCart As DataColumn
        Private dcX4_VersSosp As DataColumn
        Private dcX4_CreMat As DataColumn
        Private dcX4_CodFis As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "Metodi tabella"
        ''' <summary>
        ''' Used by the DataSet's InitClass. It builds the columns and key itself, then sets the
        ''' descriptive properties that DataTableBase exposes to the persistence layer.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_320")
            InitClass()
            ' These four values are fixed constants, identical in both constructors, so a change
            ' to one must be made in both.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used on the deserialization path. Only the name comes from the given table; the columns
        ''' arrive later through Merge, and InitVars must run after that.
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
        ''' Looks up each column by name. A name absent from the current schema leaves its field
        ''' Nothing, and the matching row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Columns("FLAG")
            Me.dcDatVar = Columns("DatVar")
            Me.dcOraVar = Columns("OraVar")
            Me.dcFlagEdit = Columns("FlagEdit")
            Me.dcChiavePadreDic = Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Columns("ChiaveCustom")
            Me.dcCalc_X = Columns("Calc_X")
            Me.dcX4_Anno = Columns("X4_Anno")
            Me.dcX4_DiffIVA = Columns("X4_DiffIVA")
            Me.dcX4_DiffCre = Columns("X4_DiffCre")
            Me.dcX4_IvaPrec = Columns("X4_IvaPrec")
            Me.dcX4_IvaIrr = Columns("X4_IvaIrr")
            Me.dcX4_IvaCart = Columns("X4_IvaCart")
            Me.dcX4_VersSosp = Columns("X4_VersSosp")
            Me.dcX4_CreMat = Columns("X4_CreMat")
            Me.dcX4_CodFis = Columns("X4_CodFis")
            Me.dcSys_NumArc = Columns("Sys_NumArc")
            Me.dcSys_Identity = Columns("Sys_Identity")
            Me.dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Order of creation sets the column order. Strings get a MaxLength, so assigning a longer
        ''' value raises an ArgumentException; for example, two characters into FLAG fails.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property marks the three key columns for code that reads column
            ' metadata. It does not constrain rows by itself; the UniqueConstraint below does
            ' that.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiaveCustom)
            ' Calc_X and X4_Anno are Int16, matching the Short row properties.
            Me.dcCalc_X = New DataColumn("Calc_X", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcCalc_X)
            Me.dcX4_Anno = New DataColumn("X4_Anno", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcX4_Anno)
            ' The amount columns are Int64, read back through GetFieldlong with an optional sign
            ' flag.
            Me.dcX4_DiffIVA = New DataColumn("X4_DiffIVA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcX4_DiffIVA)
            Me.dcX4_DiffCre = New DataColumn("X4_DiffCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcX4_DiffCre)
            Me.dcX4_IvaPrec = New DataColumn("X4_IvaPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcX4_IvaPrec)
            Me.dcX4_IvaIrr = New DataColumn("X4_IvaIrr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcX4_IvaIrr)
            Me.dcX4_IvaCart = New DataColumn("X4_IvaCart", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcX4_IvaCart)
            Me.dcX4_VersSosp = New DataColumn("X4_VersSosp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcX4_VersSosp)
            Me.dcX4_CreMat = New DataColumn("X4_CreMat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcX4_CreMat)
            ' At most 16 characters.
            Me.dcX4_CodFis = New DataColumn("X4_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcX4_CodFis.MaxLength = 16
            Columns.Add(Me.dcX4_CodFis)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Columns.Add(Me.dcSys_NumArc)
            ' Each new row gets the next counter value: 1, then 2, then 3, and so on. Because this
            ' column is part of the key, two rows with identical key strings still differ here.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(Me.dcSys_Identity)
            ' Not nullable and without a default value, so a row added without Sys_NumDic set
            ' raises NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Columns.Add(Me.dcSys_NumDic)

            ' Passing True makes this the table's primary key. Those five columns become
            ' non-nullable, and their order here is the order FindByKey must supply values in.
            Constraints.Add(New UniqueConstraint("Uqc760_320", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, _
                        Me.dcSys_Identity}, True))
        End Sub
#End Region


#Region "Propieta' delle colonne"

        ''' <summary>
        ''' The column properties return the cached fields. Row properties use them both to read the
        ''' value and to pass the column name to the base helpers.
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

        Public ReadOnly Property Calc_XColumn() As DataColumn
            Get
                Return Me.dcCalc_X
            End Get
        End Property

        Public ReadOnly Property X4_AnnoColumn() As DataColumn
            Get
                Return Me.dcX4_Anno
            End Get
        End Property

        Public ReadOnly Property X4_DiffIVAColumn() As DataColumn
            Get
                Return Me.dcX4_DiffIVA
            End Get
        End Property

        Public ReadOnly Property X4_DiffCreColumn() As DataColumn
            Get
                Return Me.dcX4_DiffCre
            End Get
        End Property

        Public ReadOnly Property X4_IvaPrecColumn() As DataColumn
            Get
                Return Me.dcX4_IvaPrec
            End Get
        End Property

        Public ReadOnly Property X4_IvaIrrColumn() As DataColumn
            Get
                Return Me.dcX4_IvaIrr
            End Get
        End Property

        Public ReadOnly Property X4_IvaCartColumn() As DataColumn
            Get
                Return Me.dcX4_IvaCart
            End Get
        End Property

        Public ReadOnly Property X4_VersSospColumn() As DataColumn
            Get
                Return Me.dcX4_VersSosp
            End Get
        End Property

        Public ReadOnly Property X4_CreMatColumn() As DataColumn
            Get
                Return Me.dcX4_CreMat
            End Get
        End Property

        Public ReadOnly Property X4_CodFisColumn() As DataColumn
            Get
                Return Me.dcX4_CodFis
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

#End Region

#Region "Indexatori"
        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at a zero-based position. An index outside 0 to Count−1 throws from the
        ''' Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_320Row
            Get
                Return CType(Me.Rows(index), _760_320Row)
            End Get
        End Property
#End Region

#Region "Clonazione Tabella"
        ''' <summary>
        ''' Same pattern as the DataSet Clone: the clone's column fields are rebound so they refer
        ''' to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_320DataTable = CType(MyBase.Clone, _760_320DataTable)
            cln.InitVars()
            Return cln
        End Function
#End Region

#Region "New rows"
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row is detached
        ''' until Add_760_320Row, but Sys_Identity is already assigned.
        ''' </summary>
        Public Function New_760_320Row() As _760_320Row
            Return CType(NewRow, _760_320Row)
        End Function
#End Region

#Region "Remove ,Add rows"
        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step, so the row leaves the table without being
        ''' kept as a Deleted row.
        ''' </summary>
        Public Sub Remove_760_320Row(ByVal row As _760_320Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key and non-null columns. A duplicate key or a missing
        ''' Sys_NumDic raises an exception, and the row is not added.
        ''' </summary>
        Public Sub Add_760_320Row(ByVal row As _760_320Row)
            Rows.Add(row)
        End Sub
#End Region

#Region "Get Enumerator"
        ''' <summary>
        ''' Enumerates the DataRow collection; each item is a _760_320Row and can be cast to it.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
#End Region

#Region "Create New Row"
        ''' <summary>
        ''' The only place rows are built, which is why both the row cast in New_760_320Row and the
        ''' cast in the row constructor hold.
        ''' </summary>
        Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_320Row(builder)
        End Function
#End Region

#Region "Get Row Type"
        ''' <summary>
        ''' Tells DataTable which row type to use for typed row arrays, kept consistent with
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overloads Overrides Function GetRowType() As System.Type
            Return GetType(_760_320Row)
        End Function
#End Region

#Region "Find Row by key"
        ''' <summary>
        ''' Looks up the row by primary key, with values in constraint order: the three key strings,
        ''' then Sys_NumArc, then Sys_Identity. It returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_320Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_320Row)
        End Function
#End Region

    End Class
#End Region

#Region "Definizione DataRow"
    ''' <summary>
    ''' Typed row. Each property reads through DataRowBase helpers, passing the current value and
    ''' the column name, and writes through SetField.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_320Row
        Inherits DataRowBase
        ''' <summary>
        ''' Cached owning table, used to reach its column fields without a cast on every access.
        ''' </summary>
        Private dt760_320 As _760_320DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The row always comes from NewRowFromBuilder of a _760_320DataTable, so the cast
            ' holds. The cached table gives each property bridator column.
            Me.dt760_320 = CType(Me.Table, _760_320DataTable)
        End Sub

#Region "Proprieta' delle colonne"

        ''' <summary>
        ''' The string properties follow one pattern: the getter passes the raw field value and the
        ''' column name to GetFieldString, and the setter hands the value and name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_320.FLAGColumn), dt760_320.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_320.FLAGColumn), Value, dt760_320.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_320.DatVarColumn), dt760_320.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_320.DatVarColumn), Value, dt760_320.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_320.OraVarColumn), dt760_320.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_320.OraVarColumn), Value, dt760_320.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_320.FlagEditColumn), dt760_320.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_320.FlagEditColumn), Value, dt760_320.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_320.ChiavePadreDicColumn), dt760_320.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_320.ChiavePadreDicColumn), Value, dt760_320.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_320.ChiavePadreCustomColumn), dt760_320.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_320.ChiavePadreCustomColumn), Value, dt760_320.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_320.ChiaveCustomColumn), dt760_320.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_320.ChiaveCustomColumn), Value, dt760_320.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short properties use GetFieldShort and pass the value to SetField unchanged.
        ''' </summary>
        Public Property Calc_X() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_320.Calc_XColumn), dt760_320.Calc_XColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_320.Calc_XColumn), Value, dt760_320.Calc_XColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only property here whose setter validates the value before storing it.
        ''' </summary>
        Public Property X4_Anno() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_320.X4_AnnoColumn), dt760_320.X4_AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)

                ' This is a substring test on the decimal text. Only 0 through 4 appear in the
                ' string, so 3 is stored, while 5 or −1 shows the message and leaves the field
                ' unchanged without raising an error.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X4_Anno della tabella 760_320", Value.ToString))
                Else
                    Me.SetField(Me(dt760_320.X4_AnnoColumn), Value, dt760_320.X4_AnnoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False as the sign flag to GetFieldlong. The
        ''' overload below lets the caller choose that flag.
        ''' </summary>
        Public Property X4_DiffIVA() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_320.X4_DiffIVAColumn), dt760_320.X4_DiffIVAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_320.X4_DiffIVAColumn), Value, dt760_320.X4_DiffIVAColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload with the same column and helper, differing only in forwarding
        ''' bolNegative. The remaining Int64 columns follow the same pair pattern.
        ''' </summary>
        Public ReadOnly Property X4_DiffIVA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_320.X4_DiffIVAColumn), dt760_320.X4_DiffIVAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4_DiffCre() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_320.X4_DiffCreColumn), dt760_320.X4_DiffCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_320.X4_DiffCreColumn), Value, dt760_320.X4_DiffCreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X4_DiffCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_320.X4_DiffCreColumn), dt760_320.X4_DiffCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4_IvaPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_320.X4_IvaPrecColumn), dt760_320.X4_IvaPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_320.X4_IvaPrecColumn), Value, dt760_320.X4_IvaPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X4_IvaPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_320.X4_IvaPrecColumn), dt760_320.X4_IvaPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4_IvaIrr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_320.X4_IvaIrrColumn), dt760_320.X4_IvaIrrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_320.X4_IvaIrrColumn), Value, dt760_320.X4_IvaIrrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X4_IvaIrr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_320.X4_IvaIrrColumn), dt760_320.X4_IvaIrrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4_IvaCart() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_320.X4_IvaCartColumn), dt760_320.X4_IvaCartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_320.X4_IvaCartColumn), Value, dt760_320.X4_IvaCartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X4_IvaCart(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_320.X4_IvaCartColumn), dt760_320.X4_IvaCartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4_VersSosp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_320.X4_VersSospColumn), dt760_320.X4_VersSospColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_320.X4_VersSospColumn), Value, dt760_320.X4_VersSospColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X4_VersSosp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_320.X4_VersSospColumn), dt760_320.X4_VersSospColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4_CreMat() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_320.X4_CreMatColumn), dt760_320.X4_CreMatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_320.X4_CreMatColumn), Value, dt760_320.X4_CreMatColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X4_CreMat(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_320.X4_CreMatColumn), dt760_320.X4_CreMatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column limits values to 16 characters, so a longer string passed to SetField fails
        ''' against MaxLength.
        ''' </summary>
        Public Property X4_CodFis() As String
            Get
                Return Me.GetFieldString(Me(dt760_320.X4_CodFisColumn), dt760_320.X4_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_320.X4_CodFisColumn), Value, dt760_320.X4_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_320.Sys_NumArcColumn), dt760_320.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_320.Sys_NumArcColumn), Value, dt760_320.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by auto-increment. Assigning it by hand changes part of the primary key
        ''' and can collide with another row's key.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_320.Sys_IdentityColumn), dt760_320.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_320.Sys_IdentityColumn), Value, dt760_320.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must hold a value before the row is added, because the column allows no nulls.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_320.Sys_NumDicColumn), dt760_320.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_320.Sys_NumDicColumn), Value, dt760_320.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region


    End Class
#End Region

End Class
