' Strongly typed DataSet holding a single table named "760_272" with sixteen typed columns, a
' five-column primary key and a row class with typed properties. A fresh instance builds the table
' and its columns in code. An instance rebuilt from serialization info or made by Clone instead
' looks the table and its columns up by name and stores them in fields. Row properties read and
' write through those stored column fields by way of helper methods inherited from DataRowBase, so
' the fields must be bound before any row property is used. Each row also keeps a typed reference
' to its own table, taken when the row is built.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
    Public Class ds760_272
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' Typed handle to the table named "760_272" in Tables. InitClass sets it on a fresh instance,
    ''' and InitVars sets it after deserialization or Clone. It stays Nothing when no table of that
    ''' name exists, and the _760_272 property then returns Nothing.
    ''' </summary>
    Private dt760_272 As _760_272DataTable

#Region "Costruttori"
    ''' <summary>
    ''' The parameterless path: InitClass creates the table, its columns and its key, then adds the
    ''' table to Tables.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the dataset from serialization info in one of two ways. If the "XmlSchema" string
    ''' is present, the schema is parsed into a scratch DataSet and copied over. If it is Nothing,
    ''' the dataset is built in code as in the parameterless constructor. When the "XmlSchema" entry
    ''' is absent altogether, GetValue throws rather than returning Nothing.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The overload that takes a DataTable copies only the table name, so the new table
            ' starts without columns; its columns arrive through the Merge below.
            If Not (ds.Tables("760_272") Is Nothing) Then Me.Tables.Add(New _760_272DataTable(ds.Tables("760_272")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the scratch dataset's columns and constraints into
            ' the table of the same name, and adds any further tables it holds.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after Merge because the columns exist only from that point, and InitVars finds
            ' them by name.
            InitVars()
        Else
            InitClass()
        End If
        ' Called last in both branches, so the serialized rows are loaded into tables that already
        ' have their columns.
        GetSerializationData(info, context)
    End Sub

#End Region

    ''' <summary>
    ''' Rebinds the typed field by table name, then lets the table rebind its column fields. It is
    ''' used by the deserialization constructor and by Clone, where the table object is not the one
    ''' InitClass created.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_272 = CType(Me.Tables("760_272"), _760_272DataTable)
        If Not (Me.dt760_272 Is Nothing) Then Me.dt760_272.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the dataset in code and turns on EnforceConstraints, so the table's unique key is
    ''' checked on every row added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_272"
        Me.EnforceConstraints = True
        Me.dt760_272 = New _760_272DataTable()
        Me.Tables.Add(Me.dt760_272)
    End Sub

    ''' <summary>
    ''' Returning False tells the component serializer not to persist the contents of the Tables and
    ''' Relations properties; InitClass or the serialized schema rebuilds them instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#Region " Funzione GetTabellaByType "

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing. A base type does
    ''' not match: GetType(_760_272DataTable) returns the table, but GetType(DataTableBase) returns
    ''' Nothing. A matching table is then narrowed to DataTableBase on return.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim Tabella As DataTable

        For Each Tabella In Me.Tables
            If Tabella.GetType Is objtype Then
                Return Tabella
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region " Properties "

    Public ReadOnly Property _760_272() As _760_272DataTable
        Get
            Return Me.dt760_272
        End Get
    End Property

#End Region

#Region " Funzione Clone "

    ''' <summary>
    ''' MyBase.Clone copies the structure without the rows. InitVars then points the clone's typed
    ''' field at the table found by name in the clone's own Tables, so _760_272 on the clone reads
    ''' the clone's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_272 = CType(MyBase.Clone, ds760_272)
        cln.InitVars()
        Return cln
    End Function

#End Region


#Region "_760_272DataTable"
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_272DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodTri As DataColumn
        Private dcResiduo As DataColumn
        Private dcImporto As DataColumn
        Private dcImportoF24 As DataColumn
        Private dcDifferenza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Fresh table: the name "760_272" must match the lookups by name in the dataset's InitVars
        ''' and in its deserialization constructor. The base-class settings assigned below are the
        ''' same in both constructors, so a table gets the same values whichever way it is built.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_272")
            Me.InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table, not its columns. InitClass is not called here,
        ''' so the columns must come from elsewhere, as the dataset's Merge supplies them, before
        ''' InitVars is called.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds each column field by name. A column that is missing leaves its field Nothing, and
        ''' the matching row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodTri = MyBase.Columns("CodTri")
            Me.dcResiduo = MyBase.Columns("Residuo")
            Me.dcImporto = MyBase.Columns("Importo")
            Me.dcImportoF24 = MyBase.Columns("ImportoF24")
            Me.dcDifferenza = MyBase.Columns("Differenza")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Defines the sixteen columns in order. Adding a string longer than its MaxLength raises
        ''' an ArgumentException: DatVar takes at most 6 characters, so "ABCDEFG" is refused.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only a tag and enforces nothing in the DataTable. The
            ' key is enforced by the constraint added at the end of this method.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Calcolo is stored as Int16. Its 0/1 check lives only in the row property setter, so
            ' values written through the column directly are not checked.
            Me.dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcCodTri = New System.Data.DataColumn("CodTri", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodTri.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodTri)
            Me.dcResiduo = New System.Data.DataColumn("Residuo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcResiduo)
            Me.dcImporto = New System.Data.DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImporto)
            Me.dcImportoF24 = New System.Data.DataColumn("ImportoF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImportoF24)
            Me.dcDifferenza = New System.Data.DataColumn("Differenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDifferenza)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is numbered by the table: with seed 1 and step 1, the first new row
            ' gets 1 and the next gets 2. Because it is part of the key, rows whose other key
            ' columns are equal still differ.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default value and rejects DBNull, so adding a row without setting
            ' it raises NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' With isPrimaryKey True, this constraint becomes the table's PrimaryKey over
            ' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc and Sys_Identity, and
            ' these columns then reject DBNull. A second row with the same five values raises
            ' ConstraintException while EnforceConstraints is on. Sys_NumArc is in the key
            ' although it carries no "PK" tag.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_272", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' The column accessors return the fields bound by InitClass or InitVars. Every row
        ''' property reads its column through these accessors.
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

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CodTriColumn() As DataColumn
            Get
                Return Me.dcCodTri
            End Get
        End Property

        Public ReadOnly Property ResiduoColumn() As DataColumn
            Get
                Return Me.dcResiduo
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return Me.dcImporto
            End Get
        End Property

        Public ReadOnly Property ImportoF24Column() As DataColumn
            Get
                Return Me.dcImportoF24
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

        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted, until AcceptChanges removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast works because NewRowFromBuilder makes every row of this table a _760_272Row. An
        ''' index outside 0 to Count - 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_272Row
            Get
                Return CType(MyBase.Rows(index), _760_272Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' Same rebinding for the table: the clone's column fields are set from bridator own
            ' columns.
            Dim cln As _760_272DataTable = CType(MyBase.Clone, _760_272DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow only creates a detached row that does not yet belong to Rows; it joins the table
        ''' through Add_760_272Row.
        ''' </summary>
        Public Function New_760_272Row() As _760_272Row
            Return CType(Me.NewRow, _760_272Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted as Delete does, so
        ''' the removal of a row that was already saved leaves no deleted row behind to track.
        ''' </summary>
        Public Sub Remove_760_272Row(ByVal row As _760_272Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks MaxLength, the null rules and the unique key, and throws on any breach. A
        ''' row created by another table cannot be added here.
        ''' </summary>
        Public Sub Add_760_272Row(ByVal row As _760_272Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This override and GetRowType make NewRow and the row loads build _760_272Row objects.
        ''' The casts in Item and New_760_272Row rely on both.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_272Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_272Row)
        End Function

        ''' <summary>
        ''' Values are matched in the key's column order, and Rows.Find returns Nothing when no row
        ''' matches. For example, FindByKey("A", "B", "C", "D", 1) finds the row holding exactly
        ''' those five values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_272Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_272Row)
        End Function

    End Class

#End Region

#Region "_760_272Row"
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_272Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Typed reference to the owning table, used by every property to reach the bound column
        ''' objects.
        ''' </summary>
        Private dt760_272 As _760_272DataTable
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows come only from NewRowFromBuilder of this table, so the table can be kept in bridator
            ' typed form.
            Me.dt760_272 = CType(Me.Table, _760_272DataTable)
        End Sub

        ''' <summary>
        ''' Each getter passes the column's current value and the column name to a typed read helper
        ''' of DataRowBase. Each setter passes the column, the new value and the column name to
        ''' SetField, so the column rules on MaxLength and the key still apply.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_272.FLAGColumn), Me.dt760_272.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_272.FLAGColumn), Value, Me.dt760_272.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_272.DatVarColumn), Me.dt760_272.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_272.DatVarColumn), Value, Me.dt760_272.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_272.OraVarColumn), Me.dt760_272.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_272.OraVarColumn), Value, Me.dt760_272.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_272.FlagEditColumn), Me.dt760_272.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_272.FlagEditColumn), Value, Me.dt760_272.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_272.ChiavePadreDicColumn), Me.dt760_272.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_272.ChiavePadreDicColumn), Value, Me.dt760_272.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_272.ChiavePadreCustomColumn), Me.dt760_272.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_272.ChiavePadreCustomColumn), Value, Me.dt760_272.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_272.ChiaveCustomColumn), Me.dt760_272.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_272.ChiaveCustomColumn), Value, Me.dt760_272.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                ' The getter does not check the value, so a value outside 0 and 1 loaded through
                ' Merge or the column indexer is returned as stored.
                Return Me.GetFieldShort(Me(Me.dt760_272.CalcoloColumn), Me.dt760_272.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                'si inserisce nel codice il controllo dei valori inseriti tramite il combo associato alla colonna Calcolo
                If Not "0|1".Contains(Value.ToString) Then
                    ' Accepted values are matched as substrings of "0|1", so today only 0 and 1
                    ' pass. If a multi-digit value were added to the list, bridator digit fragments
                    ' would pass too: "0|1|12" would also let 2 through. A rejected value only
                    ' raises the message box and keeps the stored value. Nothing is thrown, so a
                    ' caller cannot tell from the setter that the assignment was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_272", Value.ToString))
                    Exit Property
                End If

                Me.SetField(Me(Me.dt760_272.CalcoloColumn), Value, Me.dt760_272.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodTri() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_272.CodTriColumn), Me.dt760_272.CodTriColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_272.CodTriColumn), Value, Me.dt760_272.CodTriColumn.ColumnName)
            End Set
        End Property

        Public Property Residuo() As Long
            Get
                ' The parameterless form always passes False as the third argument of
                ' GetFieldlong. The indexed overload below lets the caller choose that flag, and
                ' the same pattern holds for Importo, ImportoF24 and Differenza.
                Return Me.GetFieldlong(Me(Me.dt760_272.ResiduoColumn), Me.dt760_272.ResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_272.ResiduoColumn), Value, Me.dt760_272.ResiduoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Residuo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_272.ResiduoColumn), Me.dt760_272.ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Importo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_272.ImportoColumn), Me.dt760_272.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_272.ImportoColumn), Value, Me.dt760_272.ImportoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_272.ImportoColumn), Me.dt760_272.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImportoF24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_272.ImportoF24Column), Me.dt760_272.ImportoF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_272.ImportoF24Column), Value, Me.dt760_272.ImportoF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImportoF24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_272.ImportoF24Column), Me.dt760_272.ImportoF24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Differenza() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_272.DifferenzaColumn), Me.dt760_272.DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_272.DifferenzaColumn), Value, Me.dt760_272.DifferenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_272.DifferenzaColumn), Me.dt760_272.DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_272.Sys_NumArcColumn), Me.dt760_272.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_272.Sys_NumArcColumn), Value, Me.dt760_272.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning a value here overrides the number the table generated. The new value must
        ''' still leave the five-column key unique, or the assignment throws.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_272.Sys_IdentityColumn), Me.dt760_272.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_272.Sys_IdentityColumn), Value, Me.dt760_272.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must be set before the row is added, because the column rejects DBNull and
        ''' has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_272.Sys_NumDicColumn), Me.dt760_272.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_272.Sys_NumDicColumn), Value, Me.dt760_272.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
