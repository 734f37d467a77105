' Defines a typed DataSet that holds one table, named "760_291", together with a nested table
' class and a row class that give typed access to its 23 columns. A new instance builds the schema
' in code through InitClass. A deserialized instance rebuilds the schema from the serialized XML
' schema and then binds the column fields through InitVars. Row properties always reach a cell
' through the column fields cached on the owning table, so those fields must be bound before any
' row is read or written. A five-column unique constraint, added as the table's primary key, is
' what FindByKey searches.
Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds760_291
    Inherits DataSetBase

#Region "Costruttori & InitClass & InitVars"
    Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. When the "XmlSchema" entry is present, a scratch DataSet reads it. The
    ''' typed table is added under the same name, Merge brings in its columns, and InitVars binds
    ''' the fields. When the entry is absent, InitClass builds the default schema instead. The
    ''' schema is set up before GetSerializationData runs, so the serialized rows have a table to
    ''' land in.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim xmlSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not xmlSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(xmlSchema)))
            ' If the serialized schema has no "760_291" table, none is added here, and InitVars
            ' later leaves the table field and the _760_291 property as Nothing.
            If Not (ds.Tables("760_291") Is Nothing) Then
                ' This constructor copies only the table name from the scratch table, so the table
                ' starts with no columns. They arrive through the Merge below, using
                ' MissingSchemaAction.Add.
                Me.Tables.Add(New _760_291DataTable(ds.Tables("760_291")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False, values from the scratch DataSet overwrite matching rows
            ' rather than keeping local edits.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Binds the field by table name, so it works on any instance whose Tables collection already
    ''' holds the typed table. Tables(name) returns Nothing when no table has that name, and the
    ''' guard then skips the column binding.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_291 = CType(Me.Tables("760_291"), _760_291DataTable)
        If Not dt760_291 Is Nothing Then
            dt760_291.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Used only for new, non-deserialized instances. EnforceConstraints True makes the unique key
    ''' and the non-null columns get checked as soon as each row is added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_291"
        Me.EnforceConstraints = True
        Me.dt760_291 = New _760_291DataTable
        Me.Tables.Add(dt760_291)
    End Sub
#End Region

#Region "Schema serialization handling"
    ''' <summary>
    ''' Returning False keeps the DataSet base from persisting the Tables collection as a property.
    ''' The schema is instead carried as the XmlSchema entry read by the deserialization
    ''' constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region "GetTabellaByType"
    ''' <summary>
    ''' Matches on the exact runtime type through Is, so a subclass of objtype does not match.
    ''' Passing GetType(_760_291DataTable) returns the single table, and a type with no matching
    ''' table returns Nothing.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objtable As DataTable
        For Each objtable In Me.Tables
            If objtable.GetType Is objtype Then
                Return CType(objtable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "Public Property Tabella"
    ''' <summary>
    ''' Set by InitClass for new instances and by InitVars after deserialization or cloning. Every
    ''' typed access to the table goes through this field.
    ''' </summary>
    Dim dt760_291 As _760_291DataTable
    Public ReadOnly Property _760_291() As _760_291DataTable
        Get
            Return Me.dt760_291
        End Get
    End Property
#End Region

#Region "Clone"
    Public Overrides Function Clone() As DataSet
        ' The base Clone copies the schema without data and returns an object of the same runtime
        ' type, which is why the cast to ds760_291 succeeds.
        Dim retObj As ds760_291 = CType(MyBase.Clone(), ds760_291)
        ' Rebinds dt760_291 to the table found by name in the clone's own Tables collection.
        retObj.InitVars()
        Return retObj
    End Function
#End Region

#Region "Classe _760_291DataTable"
    ''' <summary>
    ''' Enumerating the table yields its rows, each created as a _760_291Row by NewRowFromBuilder.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_291DataTable
      Inherits DataTableBase
      Implements System.Collections.IEnumerable



#Region "Definizione Colonne"
      ''' <summary>
      ''' Each field is either created by InitClass or bound by name in InitVars. The row properties
      ''' index cells with these objects, so a field left Nothing makes the matching row property
      ''' fail.
      ''' </summary>
      Private dcFLAG As DataColumn
      Private dcDatVar As DataColumn
      Private dcOraVar As DataColumn
      Private dcFlagEdit As DataColumn
      Private dcChiavePadreDic As DataColumn
      Private dcChiavePadreCustom As DataColumn
      Private dcChiaveCustom As DataColumn
      Private dcChiaveMov As DataColumn
      Private dcCalcolo As DataColumn
      Private dcTipoBeni As DataColumn
      Private dcValFisDante As DataColumn
      Private dcCivI_ValIni As DataColumn
      Private dcCivI_Incr As DataColumn
      Private dcCivI_Decr As DataColumn
      Private dcCivI_ValFin As DataColumn
      Private dcFisI_ValIni As DataColumn
      Private dcFisI_Incr As DataColumn
      Private dcFisI_Decr As DataColumn
      Private dcFisI_ValFin As DataColumn
      Private dcDifferenza As DataColumn
      Private dcSys_NumArc As DataColumn
      Private dcSys_Identity As DataColumn
      Private dcSys_NumDic As DataColumn

#End Region
#Region "Costruttore & Read vars from DataTable"
      ''' <summary>
      ''' This is the only table constructor that builds the columns and the unique key. Both
      ''' constructors then set the same DataTableBase properties.
      ''' </summary>
      Friend Sub New()
        MyBase.New("760_291")
        InitClass()
        Me.NomeDatabase = "TELROTRO-2023"
        Me.YearForDbUnico = "2023"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "lannodor"
      End Sub

      ''' <summary>
      ''' Receives only the source table's name: no columns or constraints are created here. The
      ''' caller must add the columns and then call InitVars, or every column field stays Nothing.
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
      ''' Columns are found by name. A column missing from a deserialized schema leaves bridator field
      ''' Nothing, and the matching row property then fails when used.
      ''' </summary>
      Friend Sub InitVars()
        ' The DataColumnCollection indexer looks names up case-insensitively unless two columns
        ' differ only by case, and it returns Nothing for an absent name.
        Me.dcFLAG = MyBase.Columns("FLAG")
        Me.dcDatVar = MyBase.Columns("DatVar")
        Me.dcOraVar = MyBase.Columns("OraVar")
        Me.dcFlagEdit = MyBase.Columns("FlagEdit")
        Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
        Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
        Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
        Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
        Me.dcCalcolo = MyBase.Columns("Calcolo")
        Me.dcTipoBeni = MyBase.Columns("TipoBeni")
        Me.dcValFisDante = MyBase.Columns("ValFisDante")
        Me.dcCivI_ValIni = MyBase.Columns("CivI_ValIni")
        Me.dcCivI_Incr = MyBase.Columns("CivI_Incr")
        Me.dcCivI_Decr = MyBase.Columns("CivI_Decr")
        Me.dcCivI_ValFin = MyBase.Columns("CivI_ValFin")
        Me.dcFisI_ValIni = MyBase.Columns("FisI_ValIni")
        Me.dcFisI_Incr = MyBase.Columns("FisI_Incr")
        Me.dcFisI_Decr = MyBase.Columns("FisI_Decr")
        Me.dcFisI_ValFin = MyBase.Columns("FisI_ValFin")
        Me.dcDifferenza = MyBase.Columns("Differenza")
        Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
        Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
      End Sub

      Private Sub InitClass()
        ' MaxLength is enforced when a value is stored. For example, DatVar has a maximum of 6, so
        ' storing "1234567" raises an ArgumentException instead of truncating the text.
        Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
        Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiavePadreDic.MaxLength = 4
        ' The "PK" extended property is set on four columns only. Sys_NumArc, although part of the
        ' unique key added at the end of this method, does not get it.
        Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcChiavePadreDic)
        Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiavePadreCustom.MaxLength = 3
        Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcChiavePadreCustom)
        Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiaveCustom.MaxLength = 3
        Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcChiaveCustom)
        Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiaveMov.MaxLength = 4
        Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcChiaveMov)
        ' Calcolo is the only Int16 column. Its row setter additionally limits stored values to 0
        ' and 1.
        Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcCalcolo)
        Me.dcTipoBeni = New DataColumn("TipoBeni", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcTipoBeni.MaxLength = 60
        MyBase.Columns.Add(Me.dcTipoBeni)
        ' The Int64 columns have no default value, so a new row holds DBNull in them until they
        ' are set. Reading them goes through GetFieldlong in the row class.
        Me.dcValFisDante = New DataColumn("ValFisDante", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcValFisDante)
        Me.dcCivI_ValIni = New DataColumn("CivI_ValIni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcCivI_ValIni)
        Me.dcCivI_Incr = New DataColumn("CivI_Incr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcCivI_Incr)
        Me.dcCivI_Decr = New DataColumn("CivI_Decr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcCivI_Decr)
        Me.dcCivI_ValFin = New DataColumn("CivI_ValFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcCivI_ValFin)
        Me.dcFisI_ValIni = New DataColumn("FisI_ValIni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcFisI_ValIni)
        Me.dcFisI_Incr = New DataColumn("FisI_Incr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcFisI_Incr)
        Me.dcFisI_Decr = New DataColumn("FisI_Decr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcFisI_Decr)
        Me.dcFisI_ValFin = New DataColumn("FisI_ValFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcFisI_ValFin)
        Me.dcDifferenza = New DataColumn("Differenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcDifferenza)
        Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcSys_NumArc.MaxLength = 3
        MyBase.Columns.Add(Me.dcSys_NumArc)
        ' Each new row gets the next value from this counter: the first row created gets 1, the
        ' next gets 2, and so on. AllowDBNull False is satisfied because the value is filled in
        ' automatically.
        Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        Me.dcSys_Identity.AllowDBNull = False
        Me.dcSys_Identity.AutoIncrement = True
        Me.dcSys_Identity.AutoIncrementSeed = 1
        Me.dcSys_Identity.AutoIncrementStep = 1
        MyBase.Columns.Add(Me.dcSys_Identity)
        ' AllowDBNull is False here with no default or auto-increment, so a row added without a
        ' value for Sys_NumDic raises NoNullAllowedException in Rows.Add.
        Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        Me.dcSys_NumDic.AllowDBNull = False
        MyBase.Columns.Add(Me.dcSys_NumDic)
        ' The last argument, True, makes this constraint the table's primary key, which Rows.Find
        ' in FindByKey requires. With EnforceConstraints on, a second row with the same five key
        ' values raises a ConstraintException.
        MyBase.Constraints.Add(New UniqueConstraint("Uqc760_291", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

      End Sub

#End Region

#Region "Colonne"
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

      Public ReadOnly Property ChiaveMovColumn() As DataColumn
        Get
          Return Me.dcChiaveMov
        End Get
      End Property

      Public ReadOnly Property CalcoloColumn() As DataColumn
        Get
          Return Me.dcCalcolo
        End Get
      End Property

      Public ReadOnly Property TipoBeniColumn() As DataColumn
        Get
          Return Me.dcTipoBeni
        End Get
      End Property

      Public ReadOnly Property ValFisDanteColumn() As DataColumn
        Get
          Return Me.dcValFisDante
        End Get
      End Property

      Public ReadOnly Property CivI_ValIniColumn() As DataColumn
        Get
          Return Me.dcCivI_ValIni
        End Get
      End Property

      Public ReadOnly Property CivI_IncrColumn() As DataColumn
        Get
          Return Me.dcCivI_Incr
        End Get
      End Property

      Public ReadOnly Property CivI_DecrColumn() As DataColumn
        Get
          Return Me.dcCivI_Decr
        End Get
      End Property

      Public ReadOnly Property CivI_ValFinColumn() As DataColumn
        Get
          Return Me.dcCivI_ValFin
        End Get
      End Property

      Public ReadOnly Property FisI_ValIniColumn() As DataColumn
        Get
          Return Me.dcFisI_ValIni
        End Get
      End Property

      Public ReadOnly Property FisI_IncrColumn() As DataColumn
        Get
          Return Me.dcFisI_Incr
        End Get
      End Property

      Public ReadOnly Property FisI_DecrColumn() As DataColumn
        Get
          Return Me.dcFisI_Decr
        End Get
      End Property

      Public ReadOnly Property FisI_ValFinColumn() As DataColumn
        Get
          Return Me.dcFisI_ValFin
        End Get
      End Property

      Public ReadOnly Property DifferenzaColumn() As DataColumn
        Get
          Return Me.dcDifferenza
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

#Region "Default Property"
      ''' <summary>
      ''' Same value as Rows.Count, including rows marked Deleted that are still held in the
      ''' collection.
      ''' </summary>
      Public ReadOnly Property Count() As Integer
        Get
          Return MyBase.Rows.Count
        End Get
      End Property

      ''' <summary>
      ''' Uses a zero-based index, and an index outside 0 to Count - 1 raises the
      ''' DataRowCollection's exception. The cast holds because NewRowFromBuilder makes every row a
      ''' _760_291Row.
      ''' </summary>
      Default Public ReadOnly Property Item(ByVal index As Integer) As _760_291Row
        Get
          Return CType(MyBase.Rows(index), _760_291Row)
        End Get
      End Property
#End Region

#Region "Clone"
      Public Overrides Function Clone() As DataTable
        Dim retObj As _760_291DataTable = CType(MyBase.Clone(), _760_291DataTable)
        ' The base Clone gives the copy bridator own DataColumn objects. Without rebinding, the copy's
        ' row properties would index with the source's columns, and DataRow rejects a column that
        ' belongs to another table.
        retObj.InitVars()
        Return retObj
      End Function
#End Region

#Region "Metodi AddRow, Remove e New"

      ''' <summary>
      ''' The row is created detached, and it joins the table only through Add_760_291Row. The
      ''' Sys_Identity value is taken from the counter when the row is created, so a discarded new
      ''' row still uses up a number.
      ''' </summary>
      Public Function New_760_291Row() As _760_291Row
        Return CType(MyBase.NewRow(), _760_291Row)
      End Function

      ''' <summary>
      ''' DataRowCollection.Remove detaches the row at once instead of marking it Deleted. Change
      ''' tracking therefore keeps no record of the removal.
      ''' </summary>
      Public Sub Remove_760_291Row(ByVal row As _760_291Row)
        MyBase.Rows.Remove(row)
      End Sub

      ''' <summary>
      ''' The constraints are checked here: the five-column key, a non-null Sys_NumDic, and column
      ''' MaxLength. A violation throws, and the row is not added.
      ''' </summary>
      Public Sub Add_760_291Row(ByVal row As _760_291Row)
        MyBase.Rows.Add(row)
      End Sub

      Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return MyBase.Rows.GetEnumerator
      End Function
      ''' <summary>
      ''' DataTable calls this hook for every row it creates, including the rows created by NewRow,
      ''' Merge and loading. This is what makes every row here a typed _760_291Row.
      ''' </summary>
      Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
        Return New _760_291Row(builder)
      End Function

      ''' <summary>
      ''' Tells DataTable which row type to use when it builds typed row arrays, for example in
      ''' Select.
      ''' </summary>
      Protected Overrides Function GetRowType() As System.Type
        Return GetType(_760_291Row)
      End Function

#End Region

#Region "Metodi Find"
      ''' <summary>
      ''' The arguments must follow the order of the key constraint's columns. By default the
      ''' comparison of string values ignores case because of the table's CaseSensitive setting, and
      ''' the method returns Nothing when no row matches.
      ''' </summary>
      Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_291Row
        Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_291Row)
      End Function
#End Region

    End Class
#End Region

#Region "Classe _760_291Row"
    ''' <summary>
    ''' Gives typed access to one row. Every property passes the current cell and the column name to
    ''' helpers in DataRowBase, which define how a null cell is read and how a write is done.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_291Row
            Inherits DataRowBase

        ''' <summary>
        ''' Cached once at construction, so every property indexes with the column objects of the
        ''' table that created this row.
        ''' </summary>
        Private dt760_291 As _760_291DataTable

#Region "Costruttore"
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' MyBase.Table is the table that called NewRowFromBuilder, and it is always a
      ' _760_291DataTable.
      Me.dt760_291 = CType(MyBase.Table, _760_291DataTable)
    End Sub

#End Region

#Region "Colonne"
      Public Property FLAG() As String
        Get

          ' All string properties follow this pattern. The getter hands the cell value and the
          ' column name to GetFieldString, and the setter hands the current value, the new value
          ' and the name to SetField(Of String).
          Return GetFieldString(Me(Me.dt760_291.FLAGColumn), Me.dt760_291.FLAGColumn.ColumnName)
        End Get
        Set(ByVal Val As String)
          Me.SetField(Of String)(Me(Me.dt760_291.FLAGColumn), Val, Me.dt760_291.FLAGColumn.ColumnName)
        End Set
      End Property

      Public Property DatVar() As String
        Get

          Return GetFieldString(Me(Me.dt760_291.DatVarColumn), Me.dt760_291.DatVarColumn.ColumnName)
        End Get
        Set(ByVal Val As String)
          Me.SetField(Of String)(Me(Me.dt760_291.DatVarColumn), Val, Me.dt760_291.DatVarColumn.ColumnName)
        End Set
      End Property

      Public Property OraVar() As String
        Get

          Return GetFieldString(Me(Me.dt760_291.OraVarColumn), Me.dt760_291.OraVarColumn.ColumnName)
        End Get
        Set(ByVal Val As String)
          Me.SetField(Of String)(Me(Me.dt760_291.OraVarColumn), Val, Me.dt760_291.OraVarColumn.ColumnName)
        End Set
      End Property

      Public Property FlagEdit() As String
        Get

          Return GetFieldString(Me(Me.dt760_291.FlagEditColumn), Me.dt760_291.FlagEditColumn.ColumnName)
        End Get
        Set(ByVal Val As String)
          Me.SetField(Of String)(Me(Me.dt760_291.FlagEditColumn), Val, Me.dt760_291.FlagEditColumn.ColumnName)
        End Set
      End Property

      Public Property ChiavePadreDic() As String
        Get

          ' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov and Sys_NumArc together
          ' form the table's unique key. Changing one of them on a row already in the table checks
          ' the key again and can raise a ConstraintException.
          Return GetFieldString(Me(Me.dt760_291.ChiavePadreDicColumn), Me.dt760_291.ChiavePadreDicColumn.ColumnName)
        End Get
        Set(ByVal Val As String)
          Me.SetField(Of String)(Me(Me.dt760_291.ChiavePadreDicColumn), Val, Me.dt760_291.ChiavePadreDicColumn.ColumnName)
        End Set
      End Property

      Public Property ChiavePadreCustom() As String
        Get

          Return GetFieldString(Me(Me.dt760_291.ChiavePadreCustomColumn), Me.dt760_291.ChiavePadreCustomColumn.ColumnName)
        End Get
        Set(ByVal Val As String)
          Me.SetField(Of String)(Me(Me.dt760_291.ChiavePadreCustomColumn), Val, Me.dt760_291.ChiavePadreCustomColumn.ColumnName)
        End Set
      End Property

      Public Property ChiaveCustom() As String
        Get

          Return GetFieldString(Me(Me.dt760_291.ChiaveCustomColumn), Me.dt760_291.ChiaveCustomColumn.ColumnName)
        End Get
        Set(ByVal Val As String)
          Me.SetField(Of String)(Me(Me.dt760_291.ChiaveCustomColumn), Val, Me.dt760_291.ChiaveCustomColumn.ColumnName)
        End Set
      End Property

      Public Property ChiaveMov() As String
        Get

          Return GetFieldString(Me(Me.dt760_291.ChiaveMovColumn), Me.dt760_291.ChiaveMovColumn.ColumnName)
        End Get
        Set(ByVal Val As String)
          Me.SetField(Of String)(Me(Me.dt760_291.ChiaveMovColumn), Val, Me.dt760_291.ChiaveMovColumn.ColumnName)
        End Set
      End Property

      Public Property Calcolo() As System.Int16
        Get

          ' Read through GetFieldShort. Only the setter below restricts which values are accepted.
          Return GetFieldShort(Me(Me.dt760_291.CalcoloColumn), Me.dt760_291.CalcoloColumn.ColumnName)
        End Get
        Set(ByVal Val As System.Int16)
          ' Only 0 and 1 get through. The check looks for the value's decimal text inside "0|1",
          ' and no other Int16 appears there (2, -1 and 10 all fail). A refused value only shows a
          ' message box. Nothing is thrown, the column keeps bridator earlier value, and the caller
          ' carries on normally.
          If "0|1".Contains(Val.ToString) = False Then
            MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_291", Val.ToString))
          Else
            ' Short and System.Int16 are the same type, so the accepted value is stored without
            ' any conversion.
            Me.SetField(Of Short)(Me(Me.dt760_291.CalcoloColumn), Val, Me.dt760_291.CalcoloColumn.ColumnName)
          End If
        End Set
      End Property

      Public Property TipoBeni() As String
        Get

          Return GetFieldString(Me(Me.dt760_291.TipoBeniColumn), Me.dt760_291.TipoBeniColumn.ColumnName)
        End Get
        Set(ByVal Val As String)
          Me.SetField(Of String)(Me(Me.dt760_291.TipoBeniColumn), Val, Me.dt760_291.TipoBeniColumn.ColumnName)
        End Set
      End Property

      Public Property ValFisDante() As System.Int64
        Get

          ' The parameterless getter always passes False for the negative flag. The indexed
          ' read-only overload that follows passes the caller's flag instead, and GetFieldlong
          ' decides what that flag does to the result.
          Return GetFieldlong(Me(Me.dt760_291.ValFisDanteColumn), Me.dt760_291.ValFisDanteColumn.ColumnName, False)
        End Get
        Set(ByVal Val As System.Int64)
          Me.SetField(Of Int64)(Me(Me.dt760_291.ValFisDanteColumn), Val, Me.dt760_291.ValFisDanteColumn.ColumnName)
        End Set
      End Property

      ''' <summary>
      ''' A read-only companion to ValFisDante with no setter. Each Int64 column below has the same
      ''' pair of properties.
      ''' </summary>
      Public ReadOnly Property ValFisDante(ByVal bolNegative As Boolean) As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.ValFisDanteColumn), Me.dt760_291.ValFisDanteColumn.ColumnName, bolNegative)
        End Get
      End Property

      Public Property CivI_ValIni() As System.Int64
        Get

          ' Reads the same cell as CivI_ValIni(False). Only the indexed form lets the caller
          ' choose the flag.
          Return GetFieldlong(Me(Me.dt760_291.CivI_ValIniColumn), Me.dt760_291.CivI_ValIniColumn.ColumnName, False)
        End Get
        Set(ByVal Val As System.Int64)
          Me.SetField(Of Int64)(Me(Me.dt760_291.CivI_ValIniColumn), Val, Me.dt760_291.CivI_ValIniColumn.ColumnName)
        End Set
      End Property

      Public ReadOnly Property CivI_ValIni(ByVal bolNegative As Boolean) As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.CivI_ValIniColumn), Me.dt760_291.CivI_ValIniColumn.ColumnName, bolNegative)
        End Get
      End Property

      Public Property CivI_Incr() As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.CivI_IncrColumn), Me.dt760_291.CivI_IncrColumn.ColumnName, False)
        End Get
        Set(ByVal Val As System.Int64)
          Me.SetField(Of Int64)(Me(Me.dt760_291.CivI_IncrColumn), Val, Me.dt760_291.CivI_IncrColumn.ColumnName)
        End Set
      End Property

      Public ReadOnly Property CivI_Incr(ByVal bolNegative As Boolean) As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.CivI_IncrColumn), Me.dt760_291.CivI_IncrColumn.ColumnName, bolNegative)
        End Get
      End Property

      Public Property CivI_Decr() As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.CivI_DecrColumn), Me.dt760_291.CivI_DecrColumn.ColumnName, False)
        End Get
        Set(ByVal Val As System.Int64)
          Me.SetField(Of Int64)(Me(Me.dt760_291.CivI_DecrColumn), Val, Me.dt760_291.CivI_DecrColumn.ColumnName)
        End Set
      End Property

      Public ReadOnly Property CivI_Decr(ByVal bolNegative As Boolean) As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.CivI_DecrColumn), Me.dt760_291.CivI_DecrColumn.ColumnName, bolNegative)
        End Get
      End Property

      Public Property CivI_ValFin() As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.CivI_ValFinColumn), Me.dt760_291.CivI_ValFinColumn.ColumnName, False)
        End Get
        Set(ByVal Val As System.Int64)
          Me.SetField(Of Int64)(Me(Me.dt760_291.CivI_ValFinColumn), Val, Me.dt760_291.CivI_ValFinColumn.ColumnName)
        End Set
      End Property

      Public ReadOnly Property CivI_ValFin(ByVal bolNegative As Boolean) As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.CivI_ValFinColumn), Me.dt760_291.CivI_ValFinColumn.ColumnName, bolNegative)
        End Get
      End Property

      Public Property FisI_ValIni() As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.FisI_ValIniColumn), Me.dt760_291.FisI_ValIniColumn.ColumnName, False)
        End Get
        Set(ByVal Val As System.Int64)
          Me.SetField(Of Int64)(Me(Me.dt760_291.FisI_ValIniColumn), Val, Me.dt760_291.FisI_ValIniColumn.ColumnName)
        End Set
      End Property

      Public ReadOnly Property FisI_ValIni(ByVal bolNegative As Boolean) As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.FisI_ValIniColumn), Me.dt760_291.FisI_ValIniColumn.ColumnName, bolNegative)
        End Get
      End Property

      Public Property FisI_Incr() As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.FisI_IncrColumn), Me.dt760_291.FisI_IncrColumn.ColumnName, False)
        End Get
        Set(ByVal Val As System.Int64)
          Me.SetField(Of Int64)(Me(Me.dt760_291.FisI_IncrColumn), Val, Me.dt760_291.FisI_IncrColumn.ColumnName)
        End Set
      End Property

      Public ReadOnly Property FisI_Incr(ByVal bolNegative As Boolean) As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.FisI_IncrColumn), Me.dt760_291.FisI_IncrColumn.ColumnName, bolNegative)
        End Get
      End Property

      Public Property FisI_Decr() As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.FisI_DecrColumn), Me.dt760_291.FisI_DecrColumn.ColumnName, False)
        End Get
        Set(ByVal Val As System.Int64)
          Me.SetField(Of Int64)(Me(Me.dt760_291.FisI_DecrColumn), Val, Me.dt760_291.FisI_DecrColumn.ColumnName)
        End Set
      End Property

      Public ReadOnly Property FisI_Decr(ByVal bolNegative As Boolean) As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.FisI_DecrColumn), Me.dt760_291.FisI_DecrColumn.ColumnName, bolNegative)
        End Get
      End Property

      Public Property FisI_ValFin() As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.FisI_ValFinColumn), Me.dt760_291.FisI_ValFinColumn.ColumnName, False)
        End Get
        Set(ByVal Val As System.Int64)
          Me.SetField(Of Int64)(Me(Me.dt760_291.FisI_ValFinColumn), Val, Me.dt760_291.FisI_ValFinColumn.ColumnName)
        End Set
      End Property

      Public ReadOnly Property FisI_ValFin(ByVal bolNegative As Boolean) As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.FisI_ValFinColumn), Me.dt760_291.FisI_ValFinColumn.ColumnName, bolNegative)
        End Get
      End Property

      Public Property Differenza() As System.Int64
        Get

          ' Differenza is stored like the other Int64 amounts. Nothing in this class computes it
          ' from the other columns, so it holds whatever the caller sets.
          Return GetFieldlong(Me(Me.dt760_291.DifferenzaColumn), Me.dt760_291.DifferenzaColumn.ColumnName, False)
        End Get
        Set(ByVal Val As System.Int64)
          Me.SetField(Of Int64)(Me(Me.dt760_291.DifferenzaColumn), Val, Me.dt760_291.DifferenzaColumn.ColumnName)
        End Set
      End Property

      Public ReadOnly Property Differenza(ByVal bolNegative As Boolean) As System.Int64
        Get

          Return GetFieldlong(Me(Me.dt760_291.DifferenzaColumn), Me.dt760_291.DifferenzaColumn.ColumnName, bolNegative)
        End Get
      End Property

      Public Property Sys_NumArc() As String
        Get

          ' Sys_NumArc is the fifth key column, so two rows that differ only in this value can
          ' both be added.
          Return GetFieldString(Me(Me.dt760_291.Sys_NumArcColumn), Me.dt760_291.Sys_NumArcColumn.ColumnName)
        End Get
        Set(ByVal Val As String)
          Me.SetField(Of String)(Me(Me.dt760_291.Sys_NumArcColumn), Val, Me.dt760_291.Sys_NumArcColumn.ColumnName)
        End Set
      End Property

      Public Property Sys_Identity() As System.Int32
        Get

          ' Read through GetFieldInt. The value normally comes from the table's auto-increment
          ' counter, set when the row is created.
          Return GetFieldInt(Me(Me.dt760_291.Sys_IdentityColumn), Me.dt760_291.Sys_IdentityColumn.ColumnName)
        End Get
        Set(ByVal Val As System.Int32)
          ' An explicit assignment overwrites the number the counter gave this row.
          Me.SetField(Of Integer)(Me(Me.dt760_291.Sys_IdentityColumn), Val, Me.dt760_291.Sys_IdentityColumn.ColumnName)
        End Set
      End Property

      Public Property Sys_NumDic() As System.Int32
        Get

          ' This column allows no null, so it must be set before Add_760_291Row, or the add fails.
          Return GetFieldInt(Me(Me.dt760_291.Sys_NumDicColumn), Me.dt760_291.Sys_NumDicColumn.ColumnName)
        End Get
        Set(ByVal Val As System.Int32)
          Me.SetField(Of Integer)(Me(Me.dt760_291.Sys_NumDicColumn), Val, Me.dt760_291.Sys_NumDicColumn.ColumnName)
        End Set
      End Property

#End Region

    End Class
#End Region

End Class
