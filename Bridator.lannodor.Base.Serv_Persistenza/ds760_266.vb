' Defines a typed DataSet holding one table, "760_266", with fourteen typed columns and a row
' class that exposes each column as a property. The table's parameterless constructor builds the
' columns and a five-column unique key. Row properties read and write through DataRowBase helpers,
' passing the raw value and the column name. The dataset caches its table, the table caches its
' columns, and each row caches its table, so after deserialization or cloning InitVars must rebind
' those references by name before any typed property is used.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Xml

<Serializable(), DebuggerStepThrough()> _
Public Class ds760_266
    Inherits DataSetBase

#Region " Construttori "
    ''' <summary>
    ''' Cached reference to the single table, behind the _760_266 property; InitVars resets it from
    ''' Tables by name, and it is Nothing if no table of that name exists.
    ''' </summary>
    Dim dt760_266 As _760_266DataTable


    Public Sub New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: the schema travels as an XML string under "XmlSchema" and
    ''' rebuilds the tables before the row data is loaded.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            'Carica i dati della tabella in un temp dataset
            Dim dataSetTemp As DataSet = New DataSet
            dataSetTemp.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            ' This table constructor copies only the name and adds no columns, so the new table
            ' stays empty of columns until the Merge below supplies them from the schema.
            If Not dataSetTemp.Tables("760_266") Is Nothing Then Me.Tables.Add(New _760_266DataTable(dataSetTemp.Tables("760_266")))

            Me.DataSetName = dataSetTemp.DataSetName
            Me.EnforceConstraints = dataSetTemp.EnforceConstraints
            ' MissingSchemaAction.Add brings in the columns and constraints of the temporary
            ' schema. The instance has no tables of bridator own until this point.
            Me.Merge(dataSetTemp, False, System.Data.MissingSchemaAction.Add)

            ' Runs only after the merge, so the table's column fields bind to columns that now
            ' exist.
            InitVars()
        Else
            ' With no schema string, the normal layout is built exactly as the parameterless
            ' constructor builds it.
            Call InitClass()
        End If

        ' Loads the serialized row data into the tables; it must come after the schema steps
        ' above, since the tables and columns have to exist to receive it.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table and, through it, the table's cached columns; needed whenever the
    ''' tables were created by schema merge or cloning rather than by InitClass.
    ''' </summary>
    Friend Sub InitVars()
        dt760_266 = CType(Tables("760_266"), _760_266DataTable)

        If Not dt760_266 Is Nothing Then dt760_266.InitVars()
    End Sub

    ''' <summary>
    ''' Standard layout: EnforceConstraints is on, so the unique key declared in the table's
    ''' InitClass is checked as rows are added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_266"
        Me.EnforceConstraints = True

        dt760_266 = New _760_266DataTable
        Me.Tables.Add(dt760_266)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables and Relations collections from being serialized on their
    ''' own; the class rebuilds its table itself.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on the exact runtime type through Object.Equals, so a table of a derived type does
    ''' not match; returns Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim Table As System.Data.DataTable
        For Each Table In Me.Tables
            If Object.Equals(Table.GetType, objtype) Then Return Table
        Next Table
        Return Nothing
    End Function

#End Region

#Region "Tabelle annidate dentro il dataset "

    Public ReadOnly Property _760_266() As _760_266DataTable
        Get
            Return dt760_266
        End Get
    End Property

    ''' <summary>
    ''' The copy made by the base Clone holds different table objects, so InitVars rebinds its
    ''' cached table to the copy's table, found by name.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim datasetCopy As ds760_266 = CType(MyBase.Clone(), ds760_266)
        datasetCopy.InitVars()

        Return datasetCopy
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_266DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Builds the full column set and key; the settings below are repeated unchanged in the
        ''' other constructor, so a change to one must be made in both.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_266")
            InitClass()

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"


        End Sub

        ''' <summary>
        ''' Used only when rebuilding from a schema: it skips InitClass, so the table has no columns
        ''' and every column field stays Nothing until InitVars runs after the merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        Friend Sub InitVars()

            ' Columns are looked up by name. A column missing from a merged schema leaves bridator
            ' field Nothing, and the row property for it then fails on access.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCodTri = Columns("CodTri")
            dcCodFis = Columns("CodFis")
            dcImporto = Columns("Importo")
            dcTipo = Columns("Tipo")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Column order here is the order of the row's ItemArray, and MaxLength caps each string
        ''' column; for example a value longer than 11 characters reaching CodFis is rejected by the
        ''' column.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            ' The "PK" extended property is a marker stored on the column for other code to read;
            ' it does not by itself make a key. Only the constraint at the end of this method
            ' does.
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcCodTri = New DataColumn("CodTri", GetType(String), Nothing, MappingType.Element)
            dcCodTri.MaxLength = 4
            Columns.Add(dcCodTri)
            dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, MappingType.Element)
            dcCodFis.MaxLength = 11
            Columns.Add(dcCodFis)
            ' Importo is a 64-bit integer column with no length limit and DBNull allowed.
            dcImporto = New DataColumn("Importo", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcImporto)
            dcTipo = New DataColumn("Tipo", GetType(String), Nothing, MappingType.Element)
            dcTipo.MaxLength = 1
            Columns.Add(dcTipo)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' The identity is assigned when a row is created through NewRow, starting at 1 and
            ' stepping by 1. For example, three new rows get 1, 2 and 3, even if one is never
            ' added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default or auto-increment but rejects DBNull, so callers must set
            ' it before Rows.Add, or the add fails with NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' Passing True makes this constraint the table's primary key, which Rows.Find in
            ' FindByKey needs. Bridator column order must match the argument order of FindByKey.
            ' Because Sys_Identity is part of the key, two rows differ as long as their
            ' identities differ.
            Constraints.Add(New UniqueConstraint("Uqc760_266", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

#Region " Dichiarazione colonne del datarow "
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
        Public ReadOnly Property CodTriColumn() As DataColumn
            Get
                Return dcCodTri
            End Get
        End Property
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
            End Get
        End Property
        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return dcTipo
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

        Dim dcFLAG As DataColumn
        Dim dcDatVar As DataColumn
        Dim dcOraVar As DataColumn
        Dim dcFlagEdit As DataColumn
        Dim dcChiavePadreDic As DataColumn
        Dim dcChiavePadreCustom As DataColumn
        Dim dcChiaveCustom As DataColumn
        Dim dcCodTri As DataColumn
        Dim dcCodFis As DataColumn
        Dim dcImporto As DataColumn
        Dim dcTipo As DataColumn
        Dim dcSys_NumArc As DataColumn
        Dim dcSys_Identity As DataColumn
        Dim dcSys_NumDic As DataColumn
#End Region

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows directly; an index outside 0 to Count minus 1 fails in Rows, and the cast
        ''' holds because NewRowFromBuilder always builds the typed row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_266Row
            Get
                Return CType(Rows(index), _760_266Row)
            End Get
        End Property

        ''' <summary>
        ''' Rebinds the column fields to the copy's own columns so the copy's row properties do not
        ''' refer to the original table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim TableCopy As _760_266DataTable = CType(MyBase.Clone(), _760_266DataTable)
            TableCopy.InitVars()
            Return TableCopy
        End Function

        ''' <summary>
        ''' Creates a detached typed row that already carries its Sys_Identity; it joins the table
        ''' only through Add_760_266Row.
        ''' </summary>
        Public Function New_760_266Row() As _760_266Row
            Return CType(Me.NewRow(), _760_266Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out entirely rather than marking it Deleted, so no deletion
        ''' remains in the table's change tracking.
        ''' </summary>
        Public Sub Remove_760_266Row(ByVal row As _760_266Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the unique key and the non-null columns, and fails if the row duplicates
        ''' an existing key or leaves Sys_NumDic null.
        ''' </summary>
        Public Sub Add_760_266Row(ByVal row As _760_266Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRow objects; each is a _760_266Row, but callers must cast
        ''' it to use the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Called by NewRow, so every row this table creates is a _760_266Row; the casts in Item,
        ''' New_760_266Row and FindByKey rely on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_266Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_266Row)
        End Function

        ''' <summary>
        ''' Argument order follows the column order of the primary-key constraint; Rows.Find returns
        ''' Nothing when no row has these five values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_266Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_266Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_266Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once in the constructor from the row's own table, so every property reads that
        ''' table's bound column objects.
        ''' </summary>
        Private dt760_266 As _760_266DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table so each property can reach bridator column without casting
            ' again.
            dt760_266 = CType(Me.Table, _760_266DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                ' Each getter passes the raw field value, which may be DBNull, and the column name
                ' to the base helper; each setter passes the current value, the new value and the
                ' name to SetField.
                Return GetFieldString(Me(dt760_266.FLAGColumn), dt760_266.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_266.FLAGColumn), Value, dt760_266.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_266.DatVarColumn), dt760_266.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_266.DatVarColumn), Value, dt760_266.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_266.OraVarColumn), dt760_266.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_266.OraVarColumn), Value, dt760_266.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_266.FlagEditColumn), dt760_266.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_266.FlagEditColumn), Value, dt760_266.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_266.ChiavePadreDicColumn), dt760_266.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_266.ChiavePadreDicColumn), Value, dt760_266.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_266.ChiavePadreCustomColumn), dt760_266.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_266.ChiavePadreCustomColumn), Value, dt760_266.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_266.ChiaveCustomColumn), dt760_266.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_266.ChiaveCustomColumn), Value, dt760_266.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodTri() As String
            Get
                Return GetFieldString(Me(dt760_266.CodTriColumn), dt760_266.CodTriColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_266.CodTriColumn), Value, dt760_266.CodTriColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt760_266.CodFisColumn), dt760_266.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_266.CodFisColumn), Value, dt760_266.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Importo() As Long
            Get
                Return GetFieldlong(Me(dt760_266.ImportoColumn), dt760_266.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_266.ImportoColumn), Value, dt760_266.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as Importo; the parameterless form calls GetFieldlong with False, and this
        ''' form lets the caller choose that flag.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_266.ImportoColumn), dt760_266.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Tipo() As String
            Get
                Return GetFieldString(Me(dt760_266.TipoColumn), dt760_266.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_266.TipoColumn), Value, dt760_266.TipoColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_266.Sys_NumArcColumn), dt760_266.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_266.Sys_NumArcColumn), Value, dt760_266.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing Sys_Identity changes part of the unique key, so a value already used by another
        ''' row with the same other four key fields fails once the row is in the table.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_266.Sys_IdentityColumn), dt760_266.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_266.Sys_IdentityColumn), Value, dt760_266.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_266.Sys_NumDicColumn), dt760_266.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_266.Sys_NumDicColumn), Value, dt760_266.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
