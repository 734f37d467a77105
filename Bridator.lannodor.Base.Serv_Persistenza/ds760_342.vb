' Defines a typed ADO.NET data set with a single table named "760_342", plus that table's strongly
' typed table and row classes, for the persistence layer built on DataSetBase, DataTableBase and
' DataRowBase. A data set is built either fresh, where InitClass creates the table and its
' columns, or from serialization, where the table is rebuilt from an XML schema and then filled by
' Merge. In both paths InitVars must run after the columns exist, because the typed column fields
' are bound by column name. Row properties read and write through those cached column fields and
' the base class field helpers, so a table whose fields are unbound leaves every row accessor
' broken.
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed data set that owns one _760_342DataTable; DebuggerStepThrough makes the debugger step over
''' its members rather than into them.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_342
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the one typed table; InitClass or InitVars set it, and _760_342 returns
    ''' it.
    ''' </summary>
    Private dt760_342 As _760_342DataTable
    ''' <summary>
    ''' Creates an empty data set whose table and columns come from InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization constructor: the schema and the data are restored in two separate steps, the
    ''' schema here and the rows by GetSerializationData at the end.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' A missing schema string falls through to InitClass, so the result is the same as from
        ' the parameterless constructor.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is built with the table-copying constructor, which creates no
            ' columns; Merge below supplies them, and a schema without a "760_342" table adds no
            ' typed table at all.
            If Not (ds.Tables("760_342") Is Nothing) Then Me.Tables.Add(New _760_342DataTable(ds.Tables("760_342")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies into the typed table every column, and every table,
            ' that it lacks, so the table ends with the schema's columns rather than those from
            ' InitClass.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs only after Merge, so the column fields can bind to columns that now exist.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized rows into the tables that were just rebuilt.
        Me.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Rebinds the data set field, and through the table's own InitVars the column fields, by name;
    ''' when no "760_342" table exists the field becomes Nothing and the table step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_342 = CType(Me.Tables("760_342"), _760_342DataTable)
        If Not (dt760_342 Is Nothing) Then dt760_342.InitVars()
    End Sub
    ''' <summary>
    ''' Fresh build: EnforceConstraints True makes the table's unique key constraint apply each time
    ''' a row is added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_342"
        Me.EnforceConstraints = True
        dt760_342 = New _760_342DataTable()
        Me.Tables.Add(dt760_342)
    End Sub
    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization; the table
    ''' is recreated by InitClass or the serialization constructor instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Relations are likewise excluded; this data set defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches.
    ''' For example GetType(_760_342DataTable) returns the one table, while a base type such as
    ''' GetType(DataTableBase) matches nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim t As DataTable
        For Each t In Tables
            ' A type comparison with Is ignores inheritance; if a matching table is not a
            ' DataTableBase, the CType raises InvalidCastException.
            If t.GetType Is objtype Then Return CType(t, DataTableBase)
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Typed access to the cached table; it is Nothing if deserialization found no "760_342" table.
    ''' </summary>
    Public ReadOnly Property _760_342() As _760_342DataTable
        Get
            Return dt760_342
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        ' The cloned data set must bind bridator own field to bridator own table. Otherwise _760_342 would
        ' point at no table or at the source's table.
        Dim cln As ds760_342 = CType(MyBase.Clone, ds760_342)
        cln.InitVars()
        Return cln
    End Function
    ''' <summary>
    ''' Typed table for "760_342": it defines the columns, the five-column unique key, typed row
    ''' creation and lookup by key, and enumeration over its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_342DataTable
        Inherits DataTableBase
        Implements IEnumerable
        ''' <summary>
        ''' Each column field is set by InitClass on a fresh build or by InitVars after rebuild or
        ''' clone, and is Nothing if a column of that name is absent.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcCodZFU As System.Data.DataColumn
        Private dcCodReg As System.Data.DataColumn
        Private dcValProdNettaEsFru As System.Data.DataColumn
        Private dcCodAli As System.Data.DataColumn
        Private dcFlagAli As System.Data.DataColumn
        Private dcAliquota As System.Data.DataColumn
        Private dcAmmAgev As System.Data.DataColumn
        Private dcAgevUtilVersAcc As System.Data.DataColumn
        Private dcDifferenza As System.Data.DataColumn
        Private dcCalcolo As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn
        ''' <summary>
        ''' Constructor for a fresh build; the table name "760_342" must match the name that the
        ''' data set's InitVars and the deserialization constructor look up.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_342")
            ' Columns and the key constraint are created before the base class settings below;
            ' those settings are the same in both constructors.
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Used when rebuilding from a serialized schema. It creates no columns, because they
        ''' arrive later through Merge. Bridator settings must stay identical to those of the
        ''' parameterless constructor.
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
        ''' Binds each column field by column name; DataColumnCollection returns Nothing for an
        ''' unknown name, so a renamed column leaves its field Nothing and the matching row property
        ''' fails.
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
            dcCodZFU = Me.Columns("CodZFU")
            dcCodReg = Me.Columns("CodReg")
            dcValProdNettaEsFru = Me.Columns("ValProdNettaEsFru")
            dcCodAli = Me.Columns("CodAli")
            dcFlagAli = Me.Columns("FlagAli")
            dcAliquota = Me.Columns("Aliquota")
            dcAmmAgev = Me.Columns("AmmAgev")
            dcAgevUtilVersAcc = Me.Columns("AgevUtilVersAcc")
            dcDifferenza = Me.Columns("Differenza")
            dcCalcolo = Me.Columns("Calcolo")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        ''' <summary>
        ''' Creates the 21 columns in a fixed order and then the unique key; every column maps as an
        ''' XML element.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength limits string values by length, so assigning "AB" to FLAG raises an
            ' ArgumentException; the numeric columns below set no limit.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property marks the four Chiave columns as key columns for
            ' consumers that read ExtendedProperties; the constraint below is what ADO.NET itself
            ' enforces.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            dcCodZFU = New DataColumn("CodZFU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodZFU.MaxLength = 2
            Me.Columns.Add(dcCodZFU)
            dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodReg.MaxLength = 2
            Me.Columns.Add(dcCodReg)
            ' Amount-like columns are Int64 with no length limit; FlagAli and Calcolo are Int16
            ' and Aliquota is Decimal.
            dcValProdNettaEsFru = New DataColumn("ValProdNettaEsFru", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcValProdNettaEsFru)
            dcCodAli = New DataColumn("CodAli", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAli.MaxLength = 6
            Me.Columns.Add(dcCodAli)
            dcFlagAli = New DataColumn("FlagAli", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagAli)
            dcAliquota = New DataColumn("Aliquota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAliquota)
            dcAmmAgev = New DataColumn("AmmAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAmmAgev)
            dcAgevUtilVersAcc = New DataColumn("AgevUtilVersAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAgevUtilVersAcc)
            dcDifferenza = New DataColumn("Differenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDifferenza)
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is numbered in memory from seed 1 by step 1, so rows created in turn
            ' get 1, 2, 3 unless a value is assigned explicitly.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic accepts no nulls and has no default, so a row added without a value
            ' raises NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' With isPrimaryKey True this constraint becomes the table's PrimaryKey, which makes
            ' all five columns non-null and lets FindByKey use Rows.Find; two rows that share all
            ' five values cannot both be in the table.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_342", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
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
        Public ReadOnly Property CodZFUColumn() As DataColumn
            Get
                Return dcCodZFU
            End Get
        End Property
        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return dcCodReg
            End Get
        End Property
        Public ReadOnly Property ValProdNettaEsFruColumn() As DataColumn
            Get
                Return dcValProdNettaEsFru
            End Get
        End Property
        Public ReadOnly Property CodAliColumn() As DataColumn
            Get
                Return dcCodAli
            End Get
        End Property
        Public ReadOnly Property FlagAliColumn() As DataColumn
            Get
                Return dcFlagAli
            End Get
        End Property
        Public ReadOnly Property AliquotaColumn() As DataColumn
            Get
                Return dcAliquota
            End Get
        End Property
        Public ReadOnly Property AmmAgevColumn() As DataColumn
            Get
                Return dcAmmAgev
            End Get
        End Property
        Public ReadOnly Property AgevUtilVersAccColumn() As DataColumn
            Get
                Return dcAgevUtilVersAcc
            End Get
        End Property
        Public ReadOnly Property DifferenzaColumn() As DataColumn
            Get
                Return dcDifferenza
            End Get
        End Property
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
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
        ''' Same as Rows.Count, so rows marked Deleted but not yet accepted are counted too.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Positional access cast to the typed row; an index outside 0 to Count - 1 raises
        ''' IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_342Row
            Get
                Return CType(Me.Rows(index), _760_342Row)
            End Get
        End Property
        ''' <summary>
        ''' The copy has to rebind its column fields to its own columns; without InitVars its typed
        ''' column properties would not point at the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_342DataTable = CType(MyBase.Clone, _760_342DataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' Makes NewRow and row loading create _760_342Row instances, so the casts in Item,
        ''' FindByKey and New_760_342Row succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_342Row(builder)
        End Function
        ''' <summary>
        ''' Tells the table which row class it creates, matching NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_342Row)
        End Function
        ''' <summary>
        ''' Values must follow the key's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, ChiaveMov, Sys_NumArc. Returns Nothing when no row has all five values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_342Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_342Row)
        End Function
        ''' <summary>
        ''' The new row is detached: it takes the table's columns and its next Sys_Identity value
        ''' but is not in Rows until Add_760_342Row is called.
        ''' </summary>
        Public Function New_760_342Row() As _760_342Row
            Return CType(Me.NewRow, _760_342Row)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, leaving no Deleted row for
        ''' change tracking, unlike calling Delete on the row.
        ''' </summary>
        Public Sub Remove_760_342Row(ByVal row As _760_342Row)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Raises ConstraintException if the five key values duplicate an existing row and
        ''' NoNullAllowedException if a key column or Sys_NumDic is null.
        ''' </summary>
        Public Sub Add_760_342Row(ByVal row As _760_342Row)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates Rows, so each item comes back typed as Object and a caller casts it to
        ''' _760_342Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function
    End Class
    ''' <summary>
    ''' Typed row: each property reaches its column through the owning table's cached column field
    ''' and goes through the DataRowBase helpers, passing the column name along with the value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_342Row
        Inherits DataRowBase
        Private dt760_342 As _760_342DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached so that each property can reach bridator typed column without
            ' a lookup by name.
            dt760_342 = CType(Me.Table, _760_342DataTable)
        End Sub
        ''' <summary>
        ''' String properties read through GetFieldString and write through SetField; the MaxLength
        ''' of the column still applies on write.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_342.FLAGColumn), Me.dt760_342.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_342.FLAGColumn), Value, Me.dt760_342.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_342.DatVarColumn), Me.dt760_342.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_342.DatVarColumn), Value, Me.dt760_342.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_342.OraVarColumn), Me.dt760_342.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_342.OraVarColumn), Value, Me.dt760_342.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_342.FlagEditColumn), Me.dt760_342.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_342.FlagEditColumn), Value, Me.dt760_342.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_342.ChiavePadreDicColumn), Me.dt760_342.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_342.ChiavePadreDicColumn), Value, Me.dt760_342.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_342.ChiavePadreCustomColumn), Me.dt760_342.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_342.ChiavePadreCustomColumn), Value, Me.dt760_342.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_342.ChiaveCustomColumn), Me.dt760_342.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_342.ChiaveCustomColumn), Value, Me.dt760_342.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_342.ChiaveMovColumn), Me.dt760_342.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_342.ChiaveMovColumn), Value, Me.dt760_342.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property CodZFU() As String
            Get
                Return GetFieldString(Me(dt760_342.CodZFUColumn), Me.dt760_342.CodZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_342.CodZFUColumn), Value, Me.dt760_342.CodZFUColumn.ColumnName)
            End Set
        End Property
        Public Property CodReg() As String
            Get
                Return GetFieldString(Me(dt760_342.CodRegColumn), Me.dt760_342.CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_342.CodRegColumn), Value, Me.dt760_342.CodRegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The plain getter is the same as the overload below called with bolNegative False.
        ''' </summary>
        Public Property ValProdNettaEsFru() As Int64
            Get
                Return GetFieldlong(Me(dt760_342.ValProdNettaEsFruColumn), Me.dt760_342.ValProdNettaEsFruColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_342.ValProdNettaEsFruColumn), Value, Me.dt760_342.ValProdNettaEsFruColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that passes the caller's bolNegative flag through to GetFieldlong;
        ''' the same pattern is used by AmmAgev, AgevUtilVersAcc and Differenza.
        ''' </summary>
        Public ReadOnly Property ValProdNettaEsFru(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_342.ValProdNettaEsFruColumn), Me.dt760_342.ValProdNettaEsFruColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CodAli() As String
            Get
                Return GetFieldString(Me(dt760_342.CodAliColumn), Me.dt760_342.CodAliColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_342.CodAliColumn), Value, Me.dt760_342.CodAliColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int16 values are read through GetFieldShort; this setter, unlike Calcolo's, accepts any
        ''' Int16.
        ''' </summary>
        Public Property FlagAli() As Int16
            Get
                Return GetFieldShort(Me(dt760_342.FlagAliColumn), Me.dt760_342.FlagAliColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_342.FlagAliColumn), Value, Me.dt760_342.FlagAliColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Decimal value read through GetFieldDec with bolNegative False; the overload below passes
        ''' the caller's flag instead.
        ''' </summary>
        Public Property Aliquota() As Decimal
            Get
                Return GetFieldDec(Me(dt760_342.AliquotaColumn), Me.dt760_342.AliquotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_342.AliquotaColumn), Value, Me.dt760_342.AliquotaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_342.AliquotaColumn), Me.dt760_342.AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AmmAgev() As Int64
            Get
                Return GetFieldlong(Me(dt760_342.AmmAgevColumn), Me.dt760_342.AmmAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_342.AmmAgevColumn), Value, Me.dt760_342.AmmAgevColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AmmAgev(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_342.AmmAgevColumn), Me.dt760_342.AmmAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AgevUtilVersAcc() As Int64
            Get
                Return GetFieldlong(Me(dt760_342.AgevUtilVersAccColumn), Me.dt760_342.AgevUtilVersAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_342.AgevUtilVersAccColumn), Value, Me.dt760_342.AgevUtilVersAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AgevUtilVersAcc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_342.AgevUtilVersAccColumn), Me.dt760_342.AgevUtilVersAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Differenza() As Int64
            Get
                Return GetFieldlong(Me(dt760_342.DifferenzaColumn), Me.dt760_342.DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_342.DifferenzaColumn), Value, Me.dt760_342.DifferenzaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Differenza(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_342.DifferenzaColumn), Me.dt760_342.DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Only the setter checks values; the getter returns whatever the column holds, including
        ''' values loaded or merged into the table without going through this property.
        ''' </summary>
        Public Property Calcolo() As Int16
            Get
                Return GetFieldShort(Me(dt760_342.CalcoloColumn), Me.dt760_342.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring test on the text of an Int16, so only 0 and 1 pass: 10
                ' gives "10" and -1 gives "-1", and neither occurs in "0|1". A rejected value only
                ' shows a message box and leaves the field holding bridator previous value. No
                ' exception reaches the caller, so code that sets Calcolo cannot tell that the
                ' assignment was refused.
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_342", Value.ToString()))
                Else
                    SetField(Me(dt760_342.CalcoloColumn), Value, Me.dt760_342.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_342.Sys_NumArcColumn), Me.dt760_342.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_342.Sys_NumArcColumn), Value, Me.dt760_342.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Assigning here replaces the number given by the auto-increment; it must not repeat a
        ''' value already in use if Sys_Identity is to stay distinct across rows.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_342.Sys_IdentityColumn), Me.dt760_342.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_342.Sys_IdentityColumn), Value, Me.dt760_342.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This column accepts no nulls, so a row must be given a value here before it is added to
        ''' the table.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_342.Sys_NumDicColumn), Me.dt760_342.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_342.Sys_NumDicColumn), Value, Me.dt760_342.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
