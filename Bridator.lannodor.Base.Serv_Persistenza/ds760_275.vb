' Defines a typed ADO.NET dataset that holds a single table named 760_275, whose thirteen columns
' are built in a fixed order with length limits, an auto-numbered Sys_Identity and a five-column
' primary key. The dataset creates and adds the table in its InitClass, and the table creates its
' own columns in its InitClass. The InitVars methods rebind the private column fields whenever the
' columns were built elsewhere, as after Clone or deserialization. Each row caches its owning
' table when built and reads and writes every value through that table's column properties,
' passing the value and column name to helpers of the base row class. Callers get a detached row
' from New_760_275Row, fill it, add it with Add_760_275Row and locate it again with FindByKey.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable together with the protected (info, context) constructor lets the dataset be rebuilt
''' from serialization data; DebuggerStepThrough makes the debugger step over its members.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_275
    Inherits DataSetBase
    ' Dichiaro tutte le tabelle
    Private dt760_275 As _760_275DataTable
#Region " DataTable "
    <DebuggerStepThrough()> _
    Public Class _760_275DataTable
        Inherits DataTableBase
        Implements IEnumerable
        ''' <summary>
        ''' The column fields are bound by InitClass for freshly built tables and by InitVars for
        ''' tables whose columns came from elsewhere; until then they are Nothing and every row
        ''' accessor fails.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodFis As DataColumn
        Private dcImporto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        Friend Sub New()
            MyBase.New("760_275")
            Me.InitClass()
            MyBase.NomeDatabase = "TELROTRO-2023"
            MyBase.YearForDbUnico = "2023"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Only the name is taken from the given table and no columns are created, so the
        ''' deserializing dataset constructor must merge the schema in and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2023"
            MyBase.YearForDbUnico = "2023"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' The columns are looked up by name, so a name missing from Columns leaves its field
        ''' Nothing instead of raising an error here.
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
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcImporto = MyBase.Columns("Importo")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        ''' <summary>
        ''' The order of the Add calls fixes each column's ordinal. MaxLength is enforced by the
        ''' column, so a seven-character value written into DatVar, which is limited to 6, is
        ''' rejected.
        ''' </summary>
        Private Sub InitClass()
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
            ' Only the three Chiave columns carry the "PK" extended property, while the constraint
            ' at the end also puts Sys_NumArc and Sys_Identity in the key; the property is
            ' metadata for code that reads it and is not enforced by ADO.NET.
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
            ' Calcolo is Int16 and Importo is Int64, so their ranges follow the type: Calcolo
            ' accepts -32768 to 32767.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcCodFis)
            Me.dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImporto)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' With seed 1 and step 1, the first row created in an empty table gets 1, the next
            ' gets 2, and so on; the value is assigned when the row is created, before it is
            ' added.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has no default and no auto-increment, so callers must assign it, because
            ' the column does not allow null.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes this constraint the table's primary key, which Rows.Find in
            ' FindByKey requires. While constraints are enforced, a second row with the same five
            ' values raises a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_275", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub
        ''' <summary>
        ''' The column properties expose the bound DataColumn objects, and each row accessor uses
        ''' them for both the cell value and the column name.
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
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return Me.dcImporto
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
        ''' Count and Item read Rows directly; the index is zero-based and an out-of-range index
        ''' throws from the Rows collection.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_275Row
            Get
                Return CType(MyBase.Rows(index), _760_275Row)
            End Get
        End Property
        ''' <summary>
        ''' MyBase.Clone builds a new instance of this type with the same columns but unbound
        ''' fields; InitVars reattaches them so the clone's rows can be read.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _760_275DataTable
            dt = CType(MyBase.Clone, _760_275DataTable)
            dt.InitVars()
            Return dt
        End Function

        Public Function New_760_275Row() As _760_275Row
            ' The row is detached and already holds bridator Sys_Identity. It is not in the table until
            ' Add_760_275Row is called.
            Return CType(MyBase.NewRow, _760_275Row)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out entirely instead of marking it deleted, so the removal is
        ''' not kept as a pending deletion in the table's changes.
        ''' </summary>
        Public Sub Remove_760_275Row(ByVal row As _760_275Row)
            MyBase.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Adding enforces the primary key and the non-null columns, and it fails for a row that
        ''' belongs to another table or is already in this one.
        ''' </summary>
        Public Sub Add_760_275Row(ByVal row As _760_275Row)
            MyBase.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' The enumerator yields the rows in collection order as DataRow objects, which callers
        ''' cast to _760_275Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Together with GetRowType, this override makes every row created or loaded by the table a
        ''' _760_275Row, which the casts in Item and New_760_275Row rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_275Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_275Row)
        End Function
        ''' <summary>
        ''' Values must follow the constraint's column order, for example FindByKey("A", "B", "C",
        ''' "001", 5), with Sys_Identity last. The result is Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_275Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_275Row)
        End Function
    End Class

#End Region
#Region " DataTable ROW "
    <DebuggerStepThrough()> _
    Public Class _760_275Row
        Inherits DataRowBase
        ''' <summary>
        ''' Holds the owning table cast to its typed class so that accessors can reach the column
        ''' properties without casting each time.
        ''' </summary>
        Dim myTable As _760_275DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The table is cached when the row is built. Every accessor reads bridator column through
            ' it, so the column fields must already be bound.
            Me.myTable = CType(Me.Table, _760_275DataTable)
        End Sub
        ' Setter/Getter COLONNA
        Public Property FLAG() As String
            Get
                ' Every getter passes the raw cell value, read through the DataColumn indexer,
                ' together with the column name to a typed helper of the base row class, and every
                ' setter passes the same pair to SetField.
                Return Me.GetFieldString(Me(Me.myTable.FLAGColumn), Me.myTable.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.myTable.FLAGColumn), Value, Me.myTable.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.myTable.DatVarColumn), Me.myTable.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.myTable.DatVarColumn), Value, Me.myTable.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.myTable.OraVarColumn), Me.myTable.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.myTable.OraVarColumn), Value, Me.myTable.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.myTable.FlagEditColumn), Me.myTable.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.myTable.FlagEditColumn), Value, Me.myTable.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.myTable.ChiavePadreDicColumn), Me.myTable.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.myTable.ChiavePadreDicColumn), Value, Me.myTable.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.myTable.ChiavePadreCustomColumn), Me.myTable.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.myTable.ChiavePadreCustomColumn), Value, Me.myTable.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.myTable.ChiaveCustomColumn), Me.myTable.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.myTable.ChiaveCustomColumn), Value, Me.myTable.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.myTable.CalcoloColumn), Me.myTable.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.myTable.CalcoloColumn), Value, Me.myTable.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.myTable.CodFisColumn), Me.myTable.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.myTable.CodFisColumn), Value, Me.myTable.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Importo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.myTable.ImportoColumn), Me.myTable.ImportoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.myTable.ImportoColumn), Value, Me.myTable.ImportoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload passes bolNegative as an extra argument to GetFieldlong and is read-only;
        ''' writes still go through the parameterless Importo.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.myTable.ImportoColumn), Me.myTable.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.myTable.Sys_NumArcColumn), Me.myTable.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.myTable.Sys_NumArcColumn), Value, Me.myTable.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.myTable.Sys_IdentityColumn), Me.myTable.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.myTable.Sys_IdentityColumn), Value, Me.myTable.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.myTable.Sys_NumDicColumn), Me.myTable.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.myTable.Sys_NumDicColumn), Value, Me.myTable.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region
    ''' <summary>
    ''' Builds a fresh dataset whose InitClass creates the typed table and adds it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub
    ''' <summary>
    ''' If the serialized data carries an XmlSchema, the table is rebuilt from that schema;
    ''' otherwise InitClass creates it from code. In both cases the rows are then read by
    ''' GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_275") Is Nothing) Then
                ' The typed table is added before the Merge so that the merged columns land in it
                ' and are not put into a plain DataTable that the Merge would otherwise create.
                Me.Tables.Add(New _760_275DataTable(ds.Tables("760_275")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates the schema's columns in the empty typed table, and
            ' preserveChanges False lets incoming values overwrite existing ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must run after the Merge because only then do the named columns exist to
            ' bind.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' This reads the row data from info once the schema is in place.
        Me.GetSerializationData(info, context)
    End Sub

    ' Inizializzo le variabili d'ambiente con le relative tabelle
    Friend Overloads Sub InitVars()
        dt760_275 = CType(MyBase.Tables("760_275"), _760_275DataTable)
        If Not (dt760_275 Is Nothing) Then
            dt760_275.InitVars()
        End If
    End Sub
    ' Serve per instanziare gli oggetti DataTable e aggiunge come colonne le variabili d'ambiente
    Private Overloads Sub InitClass()
        ' Because EnforceConstraints is True, the primary key and the non-null columns are checked
        ' on every add and edit.
        Me.DataSetName = "ds760_275"
        Me.EnforceConstraints = True

        dt760_275 = New _760_275DataTable()
        MyBase.Tables.Add(dt760_275)
    End Sub
    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps the Tables and Relations
    ''' properties from being written out, since the constructors rebuild them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' The comparison needs an exact type match, so a subclass of objtype does not qualify; the
    ''' method returns Nothing when no table has that type.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tab As DataTable
        For Each tab In MyBase.Tables
            If (tab.GetType.Equals(objtype)) Then
                Return CType(tab, DataTableBase)
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' This is Nothing if InitVars found no table named 760_275.
    ''' </summary>
    Public ReadOnly Property _760_275() As _760_275DataTable
        Get
            Return dt760_275
        End Get
    End Property
    ''' <summary>
    ''' DataSet.Clone copies the structure but none of the rows, so the returned dataset is empty.
    ''' </summary>
    Public Overloads Overrides Function Clone() As DataSet
        Dim ds As ds760_275
        ds = CType(MyBase.Clone, ds760_275)
        ' Points dt760_275 and bridator column fields at the cloned tables rather than the source.
        ds.InitVars()
        Return ds
    End Function
End Class
