' Defines a typed DataSet that holds one table named "760_340", with nested typed table and row
' classes. The dataset builds that table in one of two ways: directly through InitClass, or on
' deserialization from an XML schema carried in the serialization info. In both cases the cached
' table and column fields must be bound to the live objects, which is why InitVars runs after
' schema loading and after every Clone. The table defines sixteen columns and a five-column
' primary key, and it makes NewRow produce the typed row. That row reads and writes each column
' through base-class field helpers, using the column fields cached on its owning table.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlClient
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_340
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table; the _760_340 property returns it, so it must be
    ''' reassigned whenever the table instance changes (schema load, Clone).
    ''' </summary>
    Private dt760_340 As _760_340DataTable


    ''' <summary>
    ''' Builds the table and its columns from code, with no schema input.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub


    ''' <summary>
    ''' Deserialization constructor: if the serialization info carries an "XmlSchema" string, the
    ''' table shape comes from that schema; otherwise it falls back to the same setup as the public
    ''' constructor.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)


        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' The schema is read into a throwaway DataSet first, so the name, constraint setting
            ' and structure can be copied from it.
            ds.ReadXmlSchema(New XmlTextReader(New IO.StringReader(strSchema)))
            If Not (ds.Tables("760_340") Is Nothing) Then
                ' The table-only constructor gives an empty table with just the name, so the
                ' columns arrive through the Merge below rather than through InitClass.
                Me.Tables.Add(New _760_340DataTable(ds.Tables("760_340")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the schema's columns and constraints into
            ' the tables here; preserveChanges False lets incoming values replace existing ones.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' Runs after Merge, because only then do the columns exist for the table's InitVars to
            ' look up.
            InitVars()
        Else
            InitClass()
        End If
        ' Placed after both branches so the tables already exist when it runs.
        GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Rebinds the cached table by name; if no "760_340" table is present the field becomes Nothing
    ''' and the table-level binding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_340 = CType(Tables("760_340"), _760_340DataTable)

        If Not dt760_340 Is Nothing Then dt760_340.InitVars()
    End Sub

    ''' <summary>
    ''' Field is assigned before Tables.Add so the same instance is both cached and owned by the
    ''' set.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_340"
        ' With constraints enforced, the table's unique key rejects duplicate keys as soon as rows
        ' are added.
        Me.EnforceConstraints = True

        dt760_340 = New _760_340DataTable()
        Me.Tables.Add(dt760_340)

    End Sub


    ''' <summary>
    ''' Reported as not needing serialization, so the table set is rebuilt by the constructors
    ''' rather than restored from this property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Same as ShouldSerializeTables, for relations; none are defined here.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly (a subclass does not
    ''' match), or Nothing when none does. The DataTable-to-DataTableBase conversion on return
    ''' relies on Option Strict Off.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable

        For Each dt In Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return dt
            End If
        Next

        Return Nothing
    End Function


    ''' <summary>
    ''' May be Nothing after deserialization if the schema had no "760_340" table.
    ''' </summary>
    Public ReadOnly Property _760_340() As _760_340DataTable
        Get
            Return dt760_340
        End Get
    End Property


    ''' <summary>
    ''' The base clone copies the schema, but the cached field must be rebound to the clone's own
    ''' table, which is why InitVars is called on it.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_340 = CType(MyBase.Clone(), ds760_340)

        cln.InitVars()

        Return cln

    End Function


#Region " _760_340DataTable "

    ''' <summary>
    ''' Typed table: creates the columns and the key, caches each column in a field for the row
    ''' properties, and supplies typed add, remove, find and enumerate members.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_340DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Column fields below are set by InitClass when the table is built in code, or by InitVars
        ''' when the columns come from elsewhere; the row properties and the ...Column properties
        ''' read them directly.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodReg As DataColumn
        Private dcCodDeduz As DataColumn
        Private dcCodDetr As DataColumn
        Private dcCodCred As DataColumn
        Private dcDedDetrReg As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' The code path builds its columns in InitClass before the persistence settings are
        ''' assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_340")

            InitClass()

            ' The settings below are assigned identically in both constructors, so a change to one
            ' must be mirrored in the other.
            Me.NomeDatabase = "BNSTUDIO-2023"

            Me.YearForDbUnico = "2023"

            Me.Schema = ""

            Me.OrdineAggiornamento = 0

            Me.ProgramNs = "lannodor"

        End Sub


        ''' <summary>
        ''' Takes only the name of the given table, not bridator columns. The caller has to supply the
        ''' columns and then call InitVars.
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
        ''' The names here must match those used in InitClass exactly. A name with no column leaves
        ''' bridator field Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcCodReg = Me.Columns("CodReg")
            dcCodDeduz = Me.Columns("CodDeduz")
            dcCodDetr = Me.Columns("CodDetr")
            dcCodCred = Me.Columns("CodCred")
            dcDedDetrReg = Me.Columns("DedDetrReg")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub


        ''' <summary>
        ''' MaxLength bounds string values: for example, DatVar allows 6 characters, so assigning a
        ''' 7-character string raises an ArgumentException.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Only the four Chiave* columns carry the "PK" extended property; Sys_NumArc is part
            ' of the unique key below but has no such mark.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            dcCodReg = New DataColumn("CodReg", GetType(String), Nothing, MappingType.Element)
            dcCodReg.MaxLength = 2
            Me.Columns.Add(dcCodReg)
            dcCodDeduz = New DataColumn("CodDeduz", GetType(String), Nothing, MappingType.Element)
            dcCodDeduz.MaxLength = 5
            Me.Columns.Add(dcCodDeduz)
            dcCodDetr = New DataColumn("CodDetr", GetType(String), Nothing, MappingType.Element)
            dcCodDetr.MaxLength = 5
            Me.Columns.Add(dcCodDetr)
            dcCodCred = New DataColumn("CodCred", GetType(String), Nothing, MappingType.Element)
            dcCodCred.MaxLength = 5
            Me.Columns.Add(dcCodCred)
            ' Long column with no MaxLength or null restriction, so it may hold DBNull.
            dcDedDetrReg = New DataColumn("DedDetrReg", GetType(Long), Nothing, MappingType.Element)
            Me.Columns.Add(dcDedDetrReg)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Auto-numbered per table instance: with seed 1 and step 1, the first new row gets 1,
            ' the next 2, and so on, unless a value is assigned explicitly.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Non-null with no default, so a row must have Sys_NumDic set before it is added to
            ' the table, or the add fails.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' The final True makes this the primary key over five columns in this order; Rows.Find
            ' in FindByKey depends on it, and with constraints enforced a second row with the same
            ' five values is rejected.
            Constraints.Add(New UniqueConstraint("Uqc760_340", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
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


        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return dcCodReg
            End Get
        End Property


        Public ReadOnly Property CodDeduzColumn() As DataColumn
            Get
                Return dcCodDeduz
            End Get
        End Property


        Public ReadOnly Property CodDetrColumn() As DataColumn
            Get
                Return dcCodDetr
            End Get
        End Property


        Public ReadOnly Property CodCredColumn() As DataColumn
            Get
                Return dcCodCred
            End Get
        End Property


        Public ReadOnly Property DedDetrRegColumn() As DataColumn
            Get
                Return dcDedDetrReg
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
        ''' Counts every row in the collection, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property


        ''' <summary>
        ''' Out-of-range indexes throw from Rows; the cast succeeds because NewRowFromBuilder makes
        ''' every row a _760_340Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_340Row
            Get
                Return CType(Rows(index), _760_340Row)
            End Get
        End Property


        ''' <summary>
        ''' As with the dataset, the clone's column fields would still point at this table's
        ''' columns, so InitVars rebinds them by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_340DataTable = CType(MyBase.Clone(), _760_340DataTable)

            cln.InitVars()

            Return cln

        End Function

        ''' <summary>
        ''' The row is created detached; it belongs to the table only after Add_760_340Row.
        ''' </summary>
        Public Function New_760_340Row() As _760_340Row
            Return CType(Me.NewRow, _760_340Row)

        End Function


        ''' <summary>
        ''' DataRowCollection.Remove takes the row out entirely instead of marking it deleted, so no
        ''' delete is left pending for a later update.
        ''' </summary>
        Public Sub Remove_760_340Row(ByVal row As _760_340Row)
            Rows.Remove(row)

        End Sub


        ''' <summary>
        ''' Fails if a constraint is broken, for example a duplicate five-part key or a null
        ''' Sys_NumDic.
        ''' </summary>
        Public Sub Add_760_340Row(ByVal row As _760_340Row)
            Rows.Add(row)
        End Sub


        ''' <summary>
        ''' Enumerates the underlying DataRow objects, so For Each items need a cast to _760_340Row
        ''' to use the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function


        ''' <summary>
        ''' Makes NewRow and data loading create _760_340Row instances, which every typed cast in
        ''' this class relies on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_340Row(builder)
        End Function


        ''' <summary>
        ''' Tells DataTable the row type, so typed row arrays are built with _760_340Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_340Row)
        End Function


        ''' <summary>
        ''' Argument order must match the key column order in InitClass; for example, FindByKey(a,
        ''' b, c, d, e) compares a to ChiavePadreDic and e to Sys_NumArc. Returns Nothing when no
        ''' row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_340Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_340Row)
        End Function

    End Class

#End Region

#Region " _760_340Row "

    ''' <summary>
    ''' Typed row: each property reads or writes its column through the base helpers, passing both
    ''' the value and the column name.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_340Row
        Inherits DataRowBase


        Private dt760_340 As _760_340DataTable

        ''' <summary>
        ''' Caches the owning table so the properties can reach bridator column fields.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_340 = CType(Table, _760_340DataTable)
        End Sub


        ''' <summary>
        ''' All properties follow this pattern, going through the table's cached column field, so a
        ''' column field left Nothing by InitVars breaks the matching property.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_340.FLAGColumn), dt760_340.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_340.FLAGColumn), Value, dt760_340.FLAGColumn.ColumnName)
            End Set
        End Property


        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_340.DatVarColumn), dt760_340.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_340.DatVarColumn), Value, dt760_340.DatVarColumn.ColumnName)
            End Set
        End Property


        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_340.OraVarColumn), dt760_340.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_340.OraVarColumn), Value, dt760_340.OraVarColumn.ColumnName)
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_340.FlagEditColumn), dt760_340.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_340.FlagEditColumn), Value, dt760_340.FlagEditColumn.ColumnName)
            End Set
        End Property


        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_340.ChiavePadreDicColumn), dt760_340.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_340.ChiavePadreDicColumn), Value, dt760_340.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property


        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_340.ChiavePadreCustomColumn), dt760_340.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_340.ChiavePadreCustomColumn), Value, dt760_340.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property


        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_340.ChiaveCustomColumn), dt760_340.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_340.ChiaveCustomColumn), Value, dt760_340.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_340.ChiaveMovColumn), dt760_340.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_340.ChiaveMovColumn), Value, dt760_340.ChiaveMovColumn.ColumnName)
            End Set
        End Property


        Public Property CodReg() As String
            Get
                Return GetFieldString(Me(dt760_340.CodRegColumn), dt760_340.CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_340.CodRegColumn), Value, dt760_340.CodRegColumn.ColumnName)
            End Set
        End Property


        Public Property CodDeduz() As String
            Get
                Return GetFieldString(Me(dt760_340.CodDeduzColumn), dt760_340.CodDeduzColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_340.CodDeduzColumn), Value, dt760_340.CodDeduzColumn.ColumnName)
            End Set
        End Property


        Public Property CodDetr() As String
            Get
                Return GetFieldString(Me(dt760_340.CodDetrColumn), dt760_340.CodDetrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_340.CodDetrColumn), Value, dt760_340.CodDetrColumn.ColumnName)
            End Set
        End Property


        Public Property CodCred() As String
            Get
                Return GetFieldString(Me(dt760_340.CodCredColumn), dt760_340.CodCredColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_340.CodCredColumn), Value, dt760_340.CodCredColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The plain getter passes False as the third argument; the overload below lets the caller
        ''' choose it.
        ''' </summary>
        Public Property DedDetrReg() As Long
            Get
                Return GetFieldlong(Me(dt760_340.DedDetrRegColumn), dt760_340.DedDetrRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_340.DedDetrRegColumn), Value, dt760_340.DedDetrRegColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as DedDetrReg, read only, with bolNegative handed through unchanged to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property DedDetrReg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_340.DedDetrRegColumn), dt760_340.DedDetrRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_340.Sys_NumArcColumn), dt760_340.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_340.Sys_NumArcColumn), Value, dt760_340.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Normally filled by auto-increment; assigning it here overrides the generated number.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_340.Sys_IdentityColumn), dt760_340.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_340.Sys_IdentityColumn), Value, dt760_340.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Must be set before the row is added, because the column forbids nulls and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_340.Sys_NumDicColumn), dt760_340.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_340.Sys_NumDicColumn), Value, dt760_340.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region


End Class
