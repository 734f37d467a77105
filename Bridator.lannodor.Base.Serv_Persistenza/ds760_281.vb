' Defines a typed ADO.NET DataSet holding one table named 760_281, together with its typed table
' class and typed row class. The data set owns one _760_281DataTable, whose columns are built once
' in InitClass and cached in fields. InitVars rebinds those fields by column name whenever the
' table gets its columns some other way, as after deserialization or cloning. The table creates
' every row as a _760_281Row, which reads and writes values through its table's cached column
' fields and the DataRowBase helpers. The six-column unique constraint is the table's primary key,
' and FindByKey searches on it.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

''' <summary>
''' Rappresenta il DataSet ds760_281.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_281
    Inherits DataSetBase


    ''' <summary>
    ''' Cached reference to the single table, set by InitClass or by InitVars; it is Nothing when a
    ''' deserialized schema has no 760_281 table.
    ''' </summary>
    Private dt760_281 As _760_281DataTable

    ''' <summary>
    ''' Builds the data set and bridator single table from code, with constraints enforced.
    ''' </summary>
    Public Sub New()
        ' The table's own constructor runs its InitClass here, so the columns and the key exist
        ' before any caller adds a row.
        InitClass()
    End Sub

    ''' <summary>
    ''' On deserialization the schema travels as an XML string under the XmlSchema entry, and
    ''' GetSerializationData reads the row data afterwards.
    ''' </summary>
    Protected Sub New(info As SerializationInfo, context As StreamingContext)
        ' GetValue throws SerializationException when the XmlSchema entry is absent, so the Else
        ' branch below handles only a stored Nothing value.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' Only the schema is read into this scratch data set, so the merge below copies
            ' structure and no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added empty before the merge so that Merge fills this instance
            ' instead of creating a plain DataTable. Bridator columns come only from the schema,
            ' because this table constructor does not call InitClass.
            If (Not (ds.Tables("760_281")) Is Nothing) Then Me.Tables.Add(New _760_281DataTable(ds.Tables("760_281")))
            ' Name and constraint mode are copied from the serialized schema before merging, so
            ' the merge runs under the same EnforceConstraints setting.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates in this data set whatever the scratch schema has and
            ' this one lacks, including any tables other than 760_281, which arrive as plain
            ' DataTables.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This call must follow the merge: fields are looked up by column name, so calling it
            ' earlier would leave them Nothing.
            InitVars()
        Else
            ' No schema was stored, so the schema is rebuilt in code exactly as the default
            ' constructor does.
            InitClass()
        End If
        ' Runs in both branches, after the tables are in place, and loads the serialized row data
        ' into them.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Points the cached table field, and through it the table's column fields, at the objects now
    ''' in Tables; Clone and the deserialization constructor call it after tables or columns are
    ''' replaced without InitClass.
    ''' </summary>
    Friend Sub InitVars()
        ' If no table has this name, the cast yields Nothing and the table-level InitVars is
        ' skipped.
        dt760_281 = CType(Me.Tables("760_281"), _760_281DataTable)
        If (Not (dt760_281) Is Nothing) Then dt760_281.InitVars()
    End Sub

''' <summary>
''' Adds a new table on each call, so it runs only on an empty data set, from the default
''' constructor or from deserialization when no schema is stored.
''' </summary>
Private Sub InitClass()
    Me.DataSetName = "ds760_281"
    ' With constraints enforced, the primary key and the non-null columns are checked as rows are
    ' added or edited.
    Me.EnforceConstraints = True

    dt760_281 = New _760_281DataTable
    Me.Tables.Add(dt760_281)
End Sub


' Genera ShouldSerialize per le tabelle
Protected Overrides Function ShouldSerializeTables() As Boolean
  ' Returning False keeps the Tables property, and Relations below, out of design-time
  ' serialization; the constructor rebuilds the table instead.
  Return False
End Function

Protected Overrides Function ShouldSerializeRelations() As Boolean
  Return False
End Function

' Ritorna la tabella che ha come type objtype
Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
  ' Matching uses Equals on the exact runtime type, so a table whose type is a subclass of objtype
  ' does not match; the first match in Tables order wins.
  For Each table As DataTable In Me.Tables
    If table.GetType.Equals(objtype) Then
      ' Option Strict Off lets the DataTable be returned as DataTableBase without an explicit
      ' cast, so objtype must be a DataTableBase type for this conversion to succeed.
      Return table
    End If
  Next
  ' Returns Nothing when no table has that exact type, including when Tables is empty.
  Return Nothing
End Function

Public ReadOnly Property _760_281() As _760_281DataTable
  Get
    ' Returns the cached field rather than looking in Tables, so the value reflects the last
    ' InitClass or InitVars.
    Return Me.dt760_281
  End Get
End Property

Public Overrides Function Clone() As System.Data.DataSet
    ' The base Clone copies structure without rows into a new instance of this runtime type, which
    ' is why the cast to ds760_281 holds.
    Dim ds As ds760_281 = CType(MyBase.Clone(), ds760_281)
    ' Rebinds the copy's table and column fields to the copy's own objects, so its _760_281
    ' property and typed rows use the copied columns.
    ds.InitVars()
    Return ds
End Function


    ''' <summary>
    ''' Typed table for 760_281: it caches each column in a field, creates every row as _760_281Row,
    ''' and offers access to rows by index, by enumeration and by primary key. Rows read their
    ''' columns through the column properties of this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_281DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields, filled by InitClass on a table built in code or by InitVars on a table
        ''' whose columns came from elsewhere; every row accessor goes through them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodReg As DataColumn
        Private dcRegione As DataColumn
        Private dcTotAcc As DataColumn
        Private dcTotAccDiCui As DataColumn
        Private dcVersF24 As DataColumn
        Private dcVersInTeso As DataColumn
        Private dcEcceVerSaldo As DataColumn
        Private dcTotAccDovuti As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' InitClass runs first here, so the table has its columns and key from the moment it is
        ''' constructed.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_281")
            InitClass()
            ' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs are
            ' DataTableBase settings, given the same values in both constructors.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' The passed table supplies only its name, not its columns or rows; the deserialization
        ''' constructor completes this table through a merge followed by InitVars.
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
        ''' Each column is looked up by name; a name missing from Columns leaves its field Nothing,
        ''' and any row accessor that then uses that field throws.
        ''' </summary>
        Friend Sub InitVars()
      dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
      dcChiavePadreDic = Me.Columns("ChiavePadreDic")
      dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
      dcChiavePadreMov = Me.Columns("ChiavePadreMov")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCodReg = Me.Columns("CodReg")
            dcRegione = Me.Columns("Regione")
            dcTotAcc = Me.Columns("TotAcc")
            dcTotAccDiCui = Me.Columns("TotAccDiCui")
            dcVersF24 = Me.Columns("VersF24")
            dcVersInTeso = Me.Columns("VersInTeso")
            dcEcceVerSaldo = Me.Columns("EcceVerSaldo")
            dcTotAccDovuti = Me.Columns("TotAccDovuti")
      dcSys_NumArc = Me.Columns("Sys_NumArc")
      dcSys_Identity = Me.Columns("Sys_Identity")
      dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Builds every column in a fixed order. Uqc760_281 is created as the primary key, which
        ''' Rows.Find in FindByKey relies on, and this also makes bridator six columns non-null.
        ''' </summary>
        Private Sub InitClass()
      ' The order of these Add calls fixes the column ordinals. MaxLength makes an assignment of a
      ' longer string throw ArgumentException; for example, a 7-character value put into DatVar,
      ' whose MaxLength is 6, is rejected.
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
      ' The PK extended property is set on the four Chiave columns only, while the key constraint
      ' also covers Sys_NumArc and Sys_Identity.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiavePadreDic)
      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiavePadreCustom)
      dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreMov.MaxLength = 4
      dcChiavePadreMov.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiavePadreMov)
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiaveCustom)
            dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodReg.MaxLength = 2
            Me.Columns.Add(dcCodReg)
            dcRegione = New DataColumn("Regione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRegione.MaxLength = 25
            Me.Columns.Add(dcRegione)
            ' The six Int64 columns from TotAcc to TotAccDovuti have no default value, so each
            ' starts as DBNull in a new row.
            dcTotAcc = New DataColumn("TotAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAcc)
            dcTotAccDiCui = New DataColumn("TotAccDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAccDiCui)
            dcVersF24 = New DataColumn("VersF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVersF24)
            dcVersInTeso = New DataColumn("VersInTeso", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVersInTeso)
            dcEcceVerSaldo = New DataColumn("EcceVerSaldo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEcceVerSaldo)
            dcTotAccDovuti = New DataColumn("TotAccDovuti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAccDovuti)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Me.Columns.Add(dcSys_NumArc)
      ' The table fills Sys_Identity when a row is created: seed 1 and step 1 give 1, 2 and 3 to
      ' three successive NewRow calls. A row that is created but never added still uses up its
      ' value.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(dcSys_Identity)
      ' Sys_NumDic has no default and disallows DBNull, so while constraints are enforced a row
      ' must have it set before Rows.Add, or the add throws NoNullAllowedException.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      Me.Columns.Add(dcSys_NumDic)
      ' Creazione vincoli
      Me.Constraints.Add(New UniqueConstraint("Uqc760_281", New DataColumn() { _
         dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, _
         True))
        End Sub

    ''' <summary>
    ''' The column accessors in this class return the cached fields, so they are Nothing until
    ''' InitClass or InitVars has run on this table.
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
  
    Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
      Get
        Return Me.dcChiavePadreMov
      End Get
    End Property
  
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return Me.dcCodReg
            End Get
        End Property

        Public ReadOnly Property RegioneColumn() As DataColumn
            Get
                Return Me.dcRegione
            End Get
        End Property

        Public ReadOnly Property TotAccColumn() As DataColumn
            Get
                Return Me.dcTotAcc
            End Get
        End Property

        Public ReadOnly Property TotAccDiCuiColumn() As DataColumn
            Get
                Return Me.dcTotAccDiCui
            End Get
        End Property

        Public ReadOnly Property VersF24Column() As DataColumn
            Get
                Return Me.dcVersF24
            End Get
        End Property

        Public ReadOnly Property VersInTesoColumn() As DataColumn
            Get
                Return Me.dcVersInTeso
            End Get
        End Property

        Public ReadOnly Property EcceVerSaldoColumn() As DataColumn
            Get
                Return Me.dcEcceVerSaldo
            End Get
        End Property

        Public ReadOnly Property TotAccDovutiColumn() As DataColumn
            Get
                Return Me.dcTotAccDovuti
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

        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_281Row
            Get
                ' An index outside 0 to Count-1 throws. The cast succeeds because
                ' NewRowFromBuilder creates every row as a _760_281Row.
                Return CType(Me.Rows(index), _760_281Row)
            End Get
        End Property
        
    Public Overrides Function Clone() As System.Data.DataTable
      ' The base Clone yields a new table of this type with copied columns, and InitVars then
      ' points the clone's fields at those columns instead of leaving them unset or on other
      ' columns.
      Dim dt As _760_281DataTable = CType(MyBase.Clone, _760_281DataTable)
      dt.InitVars()
      Return dt
    End Function

        Public Function New_760_281Row() As _760_281Row
            ' Returns a detached row of the typed class, with Sys_Identity already assigned; it
            ' joins the table only when passed to Add_760_281Row. The conversion from DataRow
            ' relies on Option Strict Off.
            Return Me.NewRow
        End Function

        Public Sub Remove_760_281Row(ByVal row As _760_281Row)
            ' Rows.Remove takes the row out of the collection instead of marking it Deleted, so
            ' the change list holds no deletion for it afterwards.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_281Row(ByVal row As _760_281Row)
            ' While constraints are enforced, adding a row checks the non-null columns and the
            ' primary key; a duplicate six-part key throws ConstraintException.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows directly, so For Each over the table yields _760_281Row objects
            ' typed as Object.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Every row the table creates, whether by NewRow, by loading or by merging, comes
            ' through this method, which is what makes the casts to _760_281Row in this file
            ' valid.
            Return New _760_281Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells the DataTable machinery the row class, which it uses when it builds typed row
            ' arrays.
            Return GetType(_760_281Row)
        End Function

        ''' <summary>
        ''' Rows.Find needs the primary key set by the Uqc760_281 constraint, and the values must
        ''' follow its column order: the four Chiave columns, then Sys_NumArc, then Sys_Identity.
        ''' For example, FindByKey(a, b, c, d, "001", 5) returns the row whose six key values match,
        ''' or Nothing when no row does.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_281Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_281Row)
        End Function
    
    End Class 'Di _760_281DataTable

    ''' <summary>
    ''' Typed row whose properties read and write the owning table's columns through the DataRowBase
    ''' helpers, passing each column's name along with the value. Each Int64 column also has a
    ''' read-only overload that takes a bolNegative flag and passes it on to GetFieldlong.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_281Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table is cached at construction, so each accessor reaches the column fields
        ''' without a cast.
        ''' </summary>
        Private dt760_281 As _760_281DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' NewRowFromBuilder in the typed table calls this constructor with its builder, so
            ' Me.Table is a _760_281DataTable and the cast holds.
            dt760_281 = CType(Me.Table, _760_281DataTable)
        End Sub

        Public Property FLAG() As String
            Get
        ' Each accessor indexes the row by the column object and passes the column name to
        ' GetFieldString or SetField, so a column field left Nothing by InitVars makes both the
        ' getter and the setter throw.
        Return GetFieldString(Me(dt760_281.FLAGColumn), dt760_281.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
        SetField(Of String)(Me(dt760_281.FLAGColumn), Value, dt760_281.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_281.DatVarColumn), dt760_281.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_281.DatVarColumn), Value, dt760_281.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_281.OraVarColumn), dt760_281.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_281.OraVarColumn), Value, dt760_281.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_281.FlagEditColumn), dt760_281.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_281.FlagEditColumn), Value, dt760_281.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
        ' The four Chiave properties and Sys_NumArc are parts of the primary key; changing one on
        ' a row already in the table is checked against the keys of the other rows while
        ' constraints are enforced.
        Return GetFieldString(Me(dt760_281.ChiavePadreDicColumn), dt760_281.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
        SetField(Of String)(Me(dt760_281.ChiavePadreDicColumn), Value, dt760_281.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
        Return GetFieldString(Me(dt760_281.ChiavePadreCustomColumn), dt760_281.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
        SetField(Of String)(Me(dt760_281.ChiavePadreCustomColumn), Value, dt760_281.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
        Return GetFieldString(Me(dt760_281.ChiavePadreMovColumn), dt760_281.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
        SetField(Of String)(Me(dt760_281.ChiavePadreMovColumn), Value, dt760_281.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_281.ChiaveCustomColumn), dt760_281.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_281.ChiaveCustomColumn), Value, dt760_281.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodReg() As String
            Get
                Return GetFieldString(Me(dt760_281.CodRegColumn), dt760_281.CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_281.CodRegColumn), Value, dt760_281.CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property Regione() As String
            Get
                Return GetFieldString(Me(dt760_281.RegioneColumn), dt760_281.RegioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_281.RegioneColumn), Value, dt760_281.RegioneColumn.ColumnName)
            End Set
        End Property

        Public Property TotAcc() As Int64
            Get
                Return GetFieldlong(Me(dt760_281.TotAccColumn), dt760_281.TotAccColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Me(dt760_281.TotAccColumn), Value, dt760_281.TotAccColumn.ColumnName)
            End Set
        End Property

    ''' <summary>
    ''' This read-only overload differs only in the bolNegative flag it passes to GetFieldlong; a
    ''' call with an argument, such as row.TotAcc(True), selects it over the read-write property.
    ''' </summary>
    Public ReadOnly Property TotAcc(ByVal bolNegative As Boolean) As Int64
      Get
                Return GetFieldlong(Me(dt760_281.TotAccColumn), dt760_281.TotAccColumn.ColumnName, bolNegative)
      End Get
    End Property

        Public Property TotAccDiCui() As Int64
            Get
                Return GetFieldlong(Me(dt760_281.TotAccDiCuiColumn), dt760_281.TotAccDiCuiColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Me(dt760_281.TotAccDiCuiColumn), Value, dt760_281.TotAccDiCuiColumn.ColumnName)
            End Set
        End Property

    Public ReadOnly Property TotAccDiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_281.TotAccDiCuiColumn), dt760_281.TotAccDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VersF24() As Int64
            Get
                Return GetFieldlong(Me(dt760_281.VersF24Column), dt760_281.VersF24Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Me(dt760_281.VersF24Column), Value, dt760_281.VersF24Column.ColumnName)
            End Set
        End Property

    Public ReadOnly Property VersF24(ByVal bolNegative As Boolean) As Int64
      Get
                Return GetFieldlong(Me(dt760_281.VersF24Column), dt760_281.VersF24Column.ColumnName, bolNegative)
      End Get
    End Property

        Public Property VersInTeso() As Int64
            Get
                Return GetFieldlong(Me(dt760_281.VersInTesoColumn), dt760_281.VersInTesoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Me(dt760_281.VersInTesoColumn), Value, dt760_281.VersInTesoColumn.ColumnName)
            End Set
        End Property

    Public ReadOnly Property VersInTeso(ByVal bolNegative As Boolean) As Int64
      Get
                Return GetFieldlong(Me(dt760_281.VersInTesoColumn), dt760_281.VersInTesoColumn.ColumnName, bolNegative)
      End Get
    End Property

        Public Property EcceVerSaldo() As Int64
            Get
                Return GetFieldlong(Me(dt760_281.EcceVerSaldoColumn), dt760_281.EcceVerSaldoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Me(dt760_281.EcceVerSaldoColumn), Value, dt760_281.EcceVerSaldoColumn.ColumnName)
            End Set
        End Property

    Public ReadOnly Property EcceVerSaldo(ByVal bolNegative As Boolean) As Int64
      Get
                Return GetFieldlong(Me(dt760_281.EcceVerSaldoColumn), dt760_281.EcceVerSaldoColumn.ColumnName, bolNegative)
      End Get
    End Property

        Public Property TotAccDovuti() As Int64
            Get
                Return GetFieldlong(Me(dt760_281.TotAccDovutiColumn), dt760_281.TotAccDovutiColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Me(dt760_281.TotAccDovutiColumn), Value, dt760_281.TotAccDovutiColumn.ColumnName)
            End Set
        End Property

    Public ReadOnly Property TotAccDovuti(ByVal bolNegative As Boolean) As Int64
      Get
                Return GetFieldlong(Me(dt760_281.TotAccDovutiColumn), dt760_281.TotAccDovutiColumn.ColumnName, bolNegative)
      End Get
    End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_281.Sys_NumArcColumn), dt760_281.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_281.Sys_NumArcColumn), Value, dt760_281.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

    Public Property Sys_Identity() As Int32
      Get
        ' Sys_Identity can be assigned even though the table fills it on creation; because it is
        ' part of the key, a value that repeats another row's full six-part key throws
        ' ConstraintException while constraints are enforced.
        Return GetFieldInt(Me(dt760_281.Sys_IdentityColumn), dt760_281.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Of Int32)(Me(dt760_281.Sys_IdentityColumn), Value, dt760_281.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

        Public Property Sys_NumDic() As Int32
            Get
                ' Sys_NumDic is outside the key, so its value may repeat across rows; only its
                ' non-null rule applies.
                Return GetFieldInt(Me(dt760_281.Sys_NumDicColumn), dt760_281.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Of Int32)(Me(dt760_281.Sys_NumDicColumn), Value, dt760_281.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class 'Di _760_281Row
        
End Class
