' Defines a typed ADO.NET DataSet that holds one table named "760_449", along with its typed table
' and row classes. InitClass in the dataset and in the table builds the schema: twenty-three
' columns, length limits on the string columns, and a six-column primary key. The deserialising
' constructor rebuilds the schema from XML instead. Any path that brings in columns without the
' table's InitClass, such as deserialising or Clone, must then call InitVars so the cached column
' fields point at the live columns. Every row property reads and writes through those cached
' fields.
Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml


''' <summary>
''' The Serializable attribute and the protected (info, context) constructor let the dataset rebuild
''' itself when deserialised. DebuggerStepThrough makes the debugger step over all of this code.
''' </summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds760_449
    Inherits DataSetBase

#Region " Base Class Support "
    ''' <summary>
    ''' The typed table behind the _760_449 property. InitClass sets it on the normal path and
    ''' InitVars sets it after deserialising or cloning; it stays Nothing if a deserialised schema
    ''' had no "760_449" table.
    ''' </summary>
    Private dt760_449 As _760_449DataTable

    ''' <summary>
    ''' The normal path: InitClass builds a fresh table with the full column set and primary key.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the dataset from serialised data: the schema first, then the rows through
    ''' GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        ' SerializationInfo.GetValue throws SerializationException when no "XmlSchema" entry
        ' exists, so the Else branch below runs only when the entry is present but holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ' Parses the schema into a scratch DataSet; only its structure is used, never its
            ' rows.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Adds an empty typed shell under the same name before the Merge. Merge then matches
            ' the table by name and fills this typed instance; otherwise it would create a plain
            ' DataTable that the CType in InitVars could not cast.
            If Not (ds.Tables("760_449") Is Nothing) Then
                Tables.Add(New _760_449DataTable(ds.Tables("760_449")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False and MissingSchemaAction.Add make the Merge copy the scratch
            ' schema's columns and constraints into the shell, which starts with none.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge, because only then do the columns exist for InitVars to look
            ' up by name.
            InitVars()
        Else
            ' No schema was serialised, so the default schema is built exactly as in the
            ' parameterless constructor.
            InitClass()
        End If

        ' Runs last so the serialised rows load into tables whose columns already exist.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the dataset's field and the table's column fields to whatever the Tables collection
    ''' now holds. Deserialising and Clone both rely on this.
    ''' </summary>
    Friend Sub InitVars()
        dt760_449 = CType(Tables("760_449"), _760_449DataTable)

        ' Tables("760_449") gives Nothing when the table is absent, so the table-level rebinding
        ' is skipped instead of failing.
        If Not (dt760_449 Is Nothing) Then
            dt760_449.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default schema. The table's own constructor runs its InitClass, so the columns
    ''' and primary key exist before the table is added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_449"
        ' With constraints enforced, adding or editing a row that duplicates the six-column key
        ' throws ConstraintException straight away.
        Me.EnforceConstraints = True

        dt760_449 = New _760_449DataTable()
        Me.Tables.Add(dt760_449)
    End Sub

    ''' <summary>
    ''' Returning False tells the ShouldSerialize convention that Tables need not be persisted as a
    ''' property value. The constructors rebuild the tables themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning for Relations; this dataset defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Looks up a table by its exact runtime type. A table whose type only derives from objtype
    ''' does not match. The first match wins; with no match the result is Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In Tables
            ' Type.Equals compares exact types, so passing GetType(DataTableBase) finds nothing
            ' here because the only table is _760_449DataTable.
            If dt.GetType.Equals(objtype) Then
                Return DirectCast(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
#End Region

    ''' <summary>
    ''' Can return Nothing after deserialising if the schema lacked the "760_449" table.
    ''' </summary>
    Public ReadOnly Property _760_449() As _760_449DataTable
        Get
            Return dt760_449
        End Get
    End Property

    ''' <summary>
    ''' InitVars binds the copy's dt760_449 to the table inside the copy, so the copy's _760_449
    ''' property refers to bridator own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_449 = CType(MyBase.Clone, ds760_449)

        cln.InitVars()

        Return cln
    End Function

#Region " _760_449DataTable "
    ''' <summary>
    ''' The typed table. Its private column fields cache the DataColumn objects so that the row
    ''' properties and column accessors avoid a lookup by name on every access.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_449DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Set by InitClass when the table builds its own columns, or by InitVars when the columns
        ''' come from a Merge or a Clone.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcRigo As DataColumn
        Private dcDataEstr As DataColumn
        Private dcSerie As DataColumn
        Private dcNumEstr As DataColumn
        Private dcSottNum As DataColumn
        Private dcCodComUffReg As DataColumn
        Private dcSubCod As DataColumn
        Private dcComUffReg As DataColumn
        Private dcCodIdContr As DataColumn
        Private dcNo30GG As DataColumn
        Private dcAnnoPresEstr As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass: builds every column, then sets the base-class
        ''' properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_449")
            InitClass()

            ' The same five base-class settings appear in the other constructor, so a table gets
            ' them whichever path created it.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' This builds an empty table that takes only the name. Bridator columns arrive from the Merge
        ''' in the dataset's deserialising constructor, so InitVars has to run after that merge
        ''' rather than here.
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
        ''' Looks up each column by name in the current Columns collection. Call it after any
        ''' operation that replaces the columns, or the fields keep pointing at columns of another
        ''' table.
        ''' </summary>
        Friend Sub InitVars()
            ' The Columns indexer returns Nothing for a name that is absent, so a schema missing a
            ' column leaves that field Nothing. Accessing that column through a row then fails.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiavePadreMov = Columns("ChiavePadreMov")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcRigo = Columns("Rigo")
            dcDataEstr = Columns("DataEstr")
            dcSerie = Columns("Serie")
            dcNumEstr = Columns("NumEstr")
            dcSottNum = Columns("SottNum")
            dcCodComUffReg = Columns("CodComUffReg")
            dcSubCod = Columns("SubCod")
            dcComUffReg = Columns("ComUffReg")
            dcCodIdContr = Columns("CodIdContr")
            dcNo30GG = Columns("No30GG")
            dcAnnoPresEstr = Columns("AnnoPresEstr")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates every column in a fixed order, all mapped as XML elements, and finishes with the
        ''' primary key. Columns must be added before the constraint that names them.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies to every string column here. ADO.NET rejects a longer value with
            ' ArgumentException; for example, a 9-character DataEstr fails because bridator limit is 8.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            ' The "PK" entry is metadata in ExtendedProperties only; ADO.NET does not enforce it.
            ' The real key is the UniqueConstraint added at the end of this method.
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)

            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreMov)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)

            ' Rigo is the only Short column and has no length limit; its row property uses
            ' GetFieldShort instead of GetFieldString.
            dcRigo = New DataColumn("Rigo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRigo)

            dcDataEstr = New DataColumn("DataEstr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDataEstr.MaxLength = 8
            Columns.Add(dcDataEstr)

            dcSerie = New DataColumn("Serie", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSerie.MaxLength = 2
            Columns.Add(dcSerie)

            dcNumEstr = New DataColumn("NumEstr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNumEstr.MaxLength = 9
            Columns.Add(dcNumEstr)

            dcSottNum = New DataColumn("SottNum", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSottNum.MaxLength = 3
            Columns.Add(dcSottNum)

            dcCodComUffReg = New DataColumn("CodComUffReg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComUffReg.MaxLength = 3
            Columns.Add(dcCodComUffReg)

            dcSubCod = New DataColumn("SubCod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSubCod.MaxLength = 1
            Columns.Add(dcSubCod)

            dcComUffReg = New DataColumn("ComUffReg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComUffReg.MaxLength = 28
            Columns.Add(dcComUffReg)

            dcCodIdContr = New DataColumn("CodIdContr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodIdContr.MaxLength = 17
            Columns.Add(dcCodIdContr)

            dcNo30GG = New DataColumn("No30GG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNo30GG.MaxLength = 1
            Columns.Add(dcNo30GG)

            dcAnnoPresEstr = New DataColumn("AnnoPresEstr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoPresEstr.MaxLength = 4
            Columns.Add(dcAnnoPresEstr)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' Each new row gets the next number in this table: a fresh table numbers bridator first
            ' three rows 1, 2 and 3.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False never trips on a new row, because AutoIncrement fills the value
            ' when the row is created.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default and does not allow nulls, so a row must have it set before
            ' Add_760_449Row. Otherwise Rows.Add throws NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' True makes this the primary key, which also forces AllowDBNull False on all six
            ' columns. FindByKey depends on it, and its argument order must match this column
            ' order. For example, two rows that both hold ChiavePadreDic "0001", ChiavePadreCustom
            ' "001", ChiavePadreMov "0001", ChiaveCustom "001", ChiaveMov "0001" and Sys_NumArc
            ' "001" cannot coexist in the table.
            Constraints.Add(New UniqueConstraint("Uqc760_449", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' Each column accessor returns the cached field. Before InitClass or InitVars has run, or
        ''' when the column is missing, it returns Nothing.
        ''' </summary>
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

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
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

        Public ReadOnly Property RigoColumn() As DataColumn
            Get
                Return dcRigo
            End Get
        End Property

        Public ReadOnly Property DataEstrColumn() As DataColumn
            Get
                Return dcDataEstr
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As DataColumn
            Get
                Return dcSerie
            End Get
        End Property

        Public ReadOnly Property NumEstrColumn() As DataColumn
            Get
                Return dcNumEstr
            End Get
        End Property

        Public ReadOnly Property SottNumColumn() As DataColumn
            Get
                Return dcSottNum
            End Get
        End Property

        Public ReadOnly Property CodComUffRegColumn() As DataColumn
            Get
                Return dcCodComUffReg
            End Get
        End Property

        Public ReadOnly Property SubCodColumn() As DataColumn
            Get
                Return dcSubCod
            End Get
        End Property

        Public ReadOnly Property ComUffRegColumn() As DataColumn
            Get
                Return dcComUffReg
            End Get
        End Property

        Public ReadOnly Property CodIdContrColumn() As DataColumn
            Get
                Return dcCodIdContr
            End Get
        End Property

        Public ReadOnly Property No30GGColumn() As DataColumn
            Get
                Return dcNo30GG
            End Get
        End Property

        Public ReadOnly Property AnnoPresEstrColumn() As DataColumn
            Get
                Return dcAnnoPresEstr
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
        ''' Counts all rows in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Rows(index) throws IndexOutOfRangeException outside 0 to Count-1. The cast succeeds
        ''' because NewRowFromBuilder creates every row as _760_449Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_449Row
            Get
                Return CType(Rows(index), _760_449Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies the schema without data. InitVars then moves the column fields onto
        ''' the copy's own columns; without it, the copy's accessors would return the source table's
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_449DataTable = CType(MyBase.Clone, _760_449DataTable)

            cln.InitVars()

            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row with the table's schema. It is not in Rows until Add_760_449Row
        ''' is called, and FindByKey cannot find it before then.
        ''' </summary>
        Public Function New_760_449Row() As _760_449Row
            Return CType(NewRow, _760_449Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out completely, so the table keeps no Deleted record of it.
        ''' Calling Delete on the row would instead mark it and keep it until AcceptChanges.
        ''' </summary>
        Public Sub Remove_760_449Row(ByVal row As _760_449Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Fails if the row belongs to another table, is already added, breaks a column's
        ''' MaxLength, leaves a non-null column empty, or repeats an existing primary key.
        ''' </summary>
        Public Sub Add_760_449Row(ByVal row As _760_449Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as Object, so For Each callers need to cast each item to _760_449Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' ADO.NET calls this for every new row, including those from NewRow, Merge and
        ''' deserialising, which is why every row in this table is a _760_449Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_449Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to ADO.NET, which uses it when it creates arrays of rows for
        ''' this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_449Row)
        End Function

        ''' <summary>
        ''' Looks up one row by the six primary-key values and returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey( _
        ByVal ChiavePadreDic As String, _
        ByVal ChiavePadreCustom As String, _
        ByVal ChiavePadreMov As String, _
        ByVal ChiaveCustom As String, _
        ByVal ChiaveMov As String, _
        ByVal Sys_NumArc As String _
        ) As _760_449Row
            ' Rows.Find needs a primary key on the table; the UniqueConstraint built in InitClass
            ' provides it. Values are matched by position, so swapping two arguments searches for
            ' a different key.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_449Row)
        End Function

    End Class
#End Region

#Region " _760_449Row "
    ''' <summary>
    ''' One record. Each property reads or writes bridator column through the table's cached column
    ''' fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_449Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached once in the constructor. A row never changes tables, so all of its accessors can
        ''' rely on this reference.
        ''' </summary>
        Private dt760_449 As _760_449DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as bridator typed class; every property accessor reads the column
            ' fields from it.
            dt760_449 = CType(Table, _760_449DataTable)
        End Sub


        ''' <summary>
        ''' Every property follows this pattern. It reads the current value through the cached
        ''' column, then passes that value and the column name to the base-class helpers. On a row
        ''' marked Deleted, reading Me(column) throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_449.FLAGColumn), dt760_449.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A value longer than the column's MaxLength, here more than 1 character, is
                ' rejected once it reaches the column.
                SetField(Me(dt760_449.FLAGColumn), Value, dt760_449.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_449.DatVarColumn), dt760_449.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.DatVarColumn), Value, dt760_449.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_449.OraVarColumn), dt760_449.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.OraVarColumn), Value, dt760_449.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_449.FlagEditColumn), dt760_449.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.FlagEditColumn), Value, dt760_449.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_449.ChiavePadreDicColumn), dt760_449.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.ChiavePadreDicColumn), Value, dt760_449.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_449.ChiavePadreCustomColumn), dt760_449.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.ChiavePadreCustomColumn), Value, dt760_449.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Me(dt760_449.ChiavePadreMovColumn), dt760_449.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.ChiavePadreMovColumn), Value, dt760_449.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_449.ChiaveCustomColumn), dt760_449.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.ChiaveCustomColumn), Value, dt760_449.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_449.ChiaveMovColumn), dt760_449.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.ChiaveMovColumn), Value, dt760_449.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses the Short helper to match the Short column type set in InitClass.
        ''' </summary>
        Public Property Rigo() As Short
            Get
                Return GetFieldShort(Me(dt760_449.RigoColumn), dt760_449.RigoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_449.RigoColumn), Value, dt760_449.RigoColumn.ColumnName)
            End Set
        End Property

        Public Property DataEstr() As String
            Get
                Return GetFieldString(Me(dt760_449.DataEstrColumn), dt760_449.DataEstrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.DataEstrColumn), Value, dt760_449.DataEstrColumn.ColumnName)
            End Set
        End Property

        Public Property Serie() As String
            Get
                Return GetFieldString(Me(dt760_449.SerieColumn), dt760_449.SerieColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.SerieColumn), Value, dt760_449.SerieColumn.ColumnName)
            End Set
        End Property

        Public Property NumEstr() As String
            Get
                Return GetFieldString(Me(dt760_449.NumEstrColumn), dt760_449.NumEstrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.NumEstrColumn), Value, dt760_449.NumEstrColumn.ColumnName)
            End Set
        End Property

        Public Property SottNum() As String
            Get
                Return GetFieldString(Me(dt760_449.SottNumColumn), dt760_449.SottNumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.SottNumColumn), Value, dt760_449.SottNumColumn.ColumnName)
            End Set
        End Property

        Public Property CodComUffReg() As String
            Get
                Return GetFieldString(Me(dt760_449.CodComUffRegColumn), dt760_449.CodComUffRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.CodComUffRegColumn), Value, dt760_449.CodComUffRegColumn.ColumnName)
            End Set
        End Property

        Public Property SubCod() As String
            Get
                Return GetFieldString(Me(dt760_449.SubCodColumn), dt760_449.SubCodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.SubCodColumn), Value, dt760_449.SubCodColumn.ColumnName)
            End Set
        End Property

        Public Property ComUffReg() As String
            Get
                Return GetFieldString(Me(dt760_449.ComUffRegColumn), dt760_449.ComUffRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.ComUffRegColumn), Value, dt760_449.ComUffRegColumn.ColumnName)
            End Set
        End Property

        Public Property CodIdContr() As String
            Get
                Return GetFieldString(Me(dt760_449.CodIdContrColumn), dt760_449.CodIdContrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.CodIdContrColumn), Value, dt760_449.CodIdContrColumn.ColumnName)
            End Set
        End Property

        Public Property No30GG() As String
            Get
                Return GetFieldString(Me(dt760_449.No30GGColumn), dt760_449.No30GGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.No30GGColumn), Value, dt760_449.No30GGColumn.ColumnName)
            End Set
        End Property

        Public Property AnnoPresEstr() As String
            Get
                Return GetFieldString(Me(dt760_449.AnnoPresEstrColumn), dt760_449.AnnoPresEstrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.AnnoPresEstrColumn), Value, dt760_449.AnnoPresEstrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' One of the six key columns. After the row is added, changing it to a combination another
        ''' row already holds throws ConstraintException.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_449.Sys_NumArcColumn), dt760_449.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_449.Sys_NumArcColumn), Value, dt760_449.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting this by hand replaces the automatic number. No constraint covers this column, so
        ''' a duplicate value is not rejected.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_449.Sys_IdentityColumn), dt760_449.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_449.Sys_IdentityColumn), Value, dt760_449.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter must run before the row is added, because the column does not allow nulls and
        ''' has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_449.Sys_NumDicColumn), dt760_449.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_449.Sys_NumDicColumn), Value, dt760_449.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class
#End Region


End Class
