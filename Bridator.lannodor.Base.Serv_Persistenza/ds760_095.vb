' Defines a typed ADO.NET DataSet holding one table named 760_095. Its nested table class builds
' twenty columns with length limits, an auto-incrementing Sys_Identity and a five-column primary
' key, and its nested row class exposes each column as a typed property. A new instance builds
' every object in code, while deserialization and cloning rebuild the collections first and then
' rebind the fields by name. Rows are made with New_760_095Row, filled through the typed
' properties, added with Add_760_095Row and found again with FindByKey using the five key values.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Marked Serializable and paired with the protected SerializationInfo constructor, so an instance
''' can be rebuilt from a serialized stream; DebuggerStepThrough keeps the debugger from stepping
''' into its members.
''' </summary>
<Serializable(), _
   DebuggerStepThrough()> _
 Public Class ds760_095
    Inherits DataSetBase

    ''' <summary>
    ''' The single typed table. InitClass sets it for a new instance, InitVars rebinds it after
    ''' deserialization or cloning, and the _760_095 property returns it.
    ''' </summary>
    Private dt760_095 As _760_095DataTable

    ''' <summary>
    ''' Builds the dataset and its table directly from code, so no lookup by name is involved.
    ''' </summary>
    Public Sub New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the dataset from serialized data, taking the schema from the XmlSchema entry when
    ''' one is present.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' A non-null schema string selects the schema-driven branch; when the entry holds Nothing,
        ' the table is built from code as in the public constructor.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is created empty under the same name, because this table constructor
            ' doesn't run InitClass; its columns arrive with the Merge below.
            If Not (ds.Tables("760_095") Is Nothing) Then Me.Tables.Add(New _760_095DataTable(ds.Tables("760_095")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add matches tables by name, so the schema's columns
            ' and constraints land in the typed table created above rather than in a new plain
            ' DataTable.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow the Merge: before it the typed table has no columns, and every
            ' lookup by name in the table's InitVars would give Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Row data is read from info only after either branch has put the typed table in place.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the table field by name from the Tables collection and then has the table rebind its
    ''' column fields. If no table is named 760_095, the field stays Nothing and the table step is
    ''' skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_095 = CType(MyBase.Tables("760_095"), _760_095DataTable)
        If Not (Me.dt760_095 Is Nothing) Then Me.dt760_095.InitVars()
    End Sub

    ''' <summary>
    ''' The table's parameterless constructor runs its own InitClass, so the columns and unique
    ''' constraint already exist when the table joins the dataset. EnforceConstraints True makes
    ''' that constraint checked on every add and change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_095"
        Me.EnforceConstraints = True
        Me.dt760_095 = New _760_095DataTable
        Me.Tables.Add(Me.dt760_095)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer serialization, since InitClass
    ''' rebuilds it in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False keeps the Relations collection out of designer serialization; InitClass
    ''' defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches.
    ''' Because the test is exact type equality, GetType(_760_095DataTable) finds the table, while a
    ''' base type such as GetType(DataTableBase) finds nothing.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                ' With Option Strict Off, the DataTable is converted implicitly to the declared
                ' DataTableBase return type.
                Return dt
            End If
        Next dt
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the bound table field, which is Nothing when a deserialized schema held no 760_095
    ''' table.
    ''' </summary>
    Public ReadOnly Property _760_095() As _760_095DataTable
        Get
            Return Me.dt760_095
        End Get
    End Property

    '5/10/2012 aggiorna la varibile dt760_095 al clone del dataset
    Public Overrides Function Clone() As DataSet
        ' The copy made by the base class is rebound by InitVars, so _760_095 on the clone returns
        ' the table in the clone's own Tables collection.
        Dim cln As ds760_095 = CType(MyBase.Clone, ds760_095)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for "760_095". Bridator column fields are bound either when InitClass creates the
    ''' columns or when InitVars looks them up by name, and every typed row property depends on
    ''' that binding.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_095DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field is named after its column with a dc prefix. InitVars finds each one by
        ''' exactly the column name used in InitClass, so a column renamed in one method must be
        ''' renamed in the other.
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
        Private dcCodCred As DataColumn
        Private dcNaturaCessione As DataColumn
        Private dcAnnoRif As DataColumn
        Private dcCodFis As DataColumn
        Private dcImpDistr As DataColumn
        Private dcImpDistrU9 As DataColumn
        Private dcImpDistrU10 As DataColumn
        Private dcCalImpDistrU10 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass: builds the columns in code and then sets the base-class
        ''' settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_095")
            Me.InitClass()
            ' The same five settings are repeated in the other constructor, so a table carries the
            ' same values however it was built.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""

            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used by the dataset's deserialization path. Only the name of the given table is taken;
        ''' no columns are created here, and they are expected to come from a later Merge.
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
        ''' Columns(name) returns Nothing for a name that isn't present, so a schema lacking a
        ''' column leaves that one field Nothing while the other fields are still bound.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodCred = MyBase.Columns("CodCred")
            Me.dcNaturaCessione = MyBase.Columns("NaturaCessione")
            Me.dcAnnoRif = MyBase.Columns("AnnoRif")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcImpDistr = MyBase.Columns("ImpDistr")
            Me.dcImpDistrU9 = MyBase.Columns("ImpDistrU9")
            Me.dcImpDistrU10 = MyBase.Columns("ImpDistrU10")
            Me.dcCalImpDistrU10 = MyBase.Columns("CalImpDistrU10")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the twenty columns in a fixed order and then adds the unique constraint, which
        ''' needs its five key columns to be in the collection already.
        ''' </summary>
        Private Sub InitClass()

            ' MaxLength limits the string stored in the column: a one-character FLAG holds "S" but
            ' not "SI", and the column rejects the longer string.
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
            ' The PK entry is metadata in ExtendedProperties only; the table's actual primary key
            ' comes from the constraint at the end of InitClass.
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

            ' Numeric columns get no MaxLength, because that limit applies only to string columns.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)

            Me.dcCodCred = New DataColumn("CodCred", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCred.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodCred)

            Me.dcNaturaCessione = New DataColumn("NaturaCessione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNaturaCessione)

            Me.dcAnnoRif = New DataColumn("AnnoRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnoRif.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnnoRif)

            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' At sixteen characters, a seventeen-character CodFis is refused at the column level.
            Me.dcCodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFis)

            ' The three ImpDistr columns are Int64, matching the Long typed properties of the row.
            Me.dcImpDistr = New DataColumn("ImpDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpDistr)

            Me.dcImpDistrU9 = New DataColumn("ImpDistrU9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpDistrU9)

            Me.dcImpDistrU10 = New DataColumn("ImpDistrU10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpDistrU10)

            Me.dcCalImpDistrU10 = New DataColumn("CalImpDistrU10", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalImpDistrU10)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            ' AutoIncrement numbers new rows in this table from seed 1 by step 1: the first row
            ' added gets 1, the next 2, and so on, unless a value is set explicitly.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            ' AllowDBNull False with no default means a row whose Sys_NumDic was never set is
            ' refused by Add_760_095Row.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' The last argument True makes this constraint the primary key, which forces the five
            ' columns to be non-null and unique together and enables Rows.Find in FindByKey. For
            ' example, two rows with the same four Chiave values but different Sys_NumArc values
            ' are both accepted.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_095", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
        End Sub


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

        Public ReadOnly Property CodCredColumn() As DataColumn
            Get
                Return Me.dcCodCred
            End Get
        End Property

        Public ReadOnly Property NaturaCessioneColumn() As DataColumn
            Get
                Return Me.dcNaturaCessione
            End Get
        End Property

        Public ReadOnly Property AnnoRifColumn() As DataColumn
            Get
                Return Me.dcAnnoRif
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property ImpDistrColumn() As DataColumn
            Get
                Return Me.dcImpDistr
            End Get
        End Property

        Public ReadOnly Property ImpDistrU9Column() As DataColumn
            Get
                Return Me.dcImpDistrU9
            End Get
        End Property

        Public ReadOnly Property ImpDistrU10Column() As DataColumn
            Get
                Return Me.dcImpDistrU10
            End Get
        End Property

        Public ReadOnly Property CalImpDistrU10Column() As DataColumn
            Get
                Return Me.dcCalImpDistrU10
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
        ''' Counts every row in the Rows collection, including rows marked Deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to the typed row; an index outside 0 to Count minus
        ''' 1 raises the collection's out-of-range error.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_095Row
            Get
                Return CType(Me.Rows(index), _760_095Row)
            End Get
        End Property

        '5/10/2012 aggiorna le variabili delle colonne al clone della tabella
        Public Overrides Function Clone() As DataTable
            ' Rebinds the column fields to the columns of the clone, so typed rows in the clone
            ' read the clone's own columns.
            Dim cln As _760_095DataTable = CType(MyBase.Clone, _760_095DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The row comes back detached but already typed, through NewRowFromBuilder. It joins the
        ''' table only through Add_760_095Row.
        ''' </summary>
        Public Function New_760_095Row() As _760_095Row
            Return CType(Me.NewRow, _760_095Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table altogether rather than marking it Deleted, so
        ''' no pending deletion remains for a later update.
        ''' </summary>
        Public Sub Remove_760_095Row(ByVal row As _760_095Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the table's checks: a row missing Sys_NumDic or any key column, or repeating
        ''' an existing five-column key, is refused.
        ''' </summary>
        Public Sub Add_760_095Row(ByVal row As _760_095Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection; every item it yields is a _760_095Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Called whenever the table creates a row, so NewRow and loading both produce _760_095Row
        ''' objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_095Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_095Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the constraint's column order: ChiavePadreDic,
        ''' ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc. Rows.Find returns Nothing when
        ''' no row matches all five.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_095Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_095Row)
        End Function

    End Class


    <DebuggerStepThrough()> _
    Public Class _760_095Row
        Inherits DataRowBase

        Private dt760_095 As _760_095DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The row keeps bridator table from creation, so bridator typed properties read the column
            ' fields of that table. Those fields must already be bound by InitClass or
            ' InitVars.
            Me.dt760_095 = CType(MyBase.Table, _760_095DataTable)
        End Sub

        ''' <summary>
        ''' Each getter passes the value found through the table's column field, together with the
        ''' column name, to the base accessor for its type. Each setter passes the new value and the
        ''' name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_095.FLAGColumn), Me.dt760_095.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_095.FLAGColumn), value, Me.dt760_095.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_095.DatVarColumn), Me.dt760_095.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_095.DatVarColumn), value, Me.dt760_095.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_095.OraVarColumn), Me.dt760_095.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_095.OraVarColumn), value, Me.dt760_095.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_095.FlagEditColumn), Me.dt760_095.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_095.FlagEditColumn), value, Me.dt760_095.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_095.ChiavePadreDicColumn), Me.dt760_095.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_095.ChiavePadreDicColumn), value, Me.dt760_095.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_095.ChiavePadreCustomColumn), Me.dt760_095.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_095.ChiavePadreCustomColumn), value, Me.dt760_095.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_095.ChiaveCustomColumn), Me.dt760_095.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_095.ChiaveCustomColumn), value, Me.dt760_095.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_095.ChiaveMovColumn), Me.dt760_095.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_095.ChiaveMovColumn), value, Me.dt760_095.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calcolo is an Int16 column, so it is read through GetFieldShort and set as a Short.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_095.CalcoloColumn), Me.dt760_095.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_095.CalcoloColumn), value, Me.dt760_095.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodCred() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_095.CodCredColumn), Me.dt760_095.CodCredColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_095.CodCredColumn), value, Me.dt760_095.CodCredColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter returns whatever the column holds; only the setter checks values.
        ''' </summary>
        Public Property NaturaCessione() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_095.NaturaCessioneColumn), Me.dt760_095.NaturaCessioneColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' value.ToString is searched as a substring of "0|1|2", which accepts exactly 0, 1
                ' and 2. For example, 1 gives "1", which is found, and the value is stored; 3
                ' gives "3", which isn't found, so a message box is shown, the field keeps its
                ' previous value and no exception reaches the caller.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna NaturaCessione della tabella 760_095", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_095.NaturaCessioneColumn), value, Me.dt760_095.NaturaCessioneColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property AnnoRif() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_095.AnnoRifColumn), Me.dt760_095.AnnoRifColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_095.AnnoRifColumn), value, Me.dt760_095.AnnoRifColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_095.CodFisColumn), Me.dt760_095.CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_095.CodFisColumn), value, Me.dt760_095.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property ImpDistr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_095.ImpDistrColumn), Me.dt760_095.ImpDistrColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_095.ImpDistrColumn), value, Me.dt760_095.ImpDistrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that reads the same column and differs only by forwarding bolNegative
        ''' to GetFieldlong; the same pattern repeats for ImpDistrU9 and ImpDistrU10.
        ''' </summary>
        Public ReadOnly Property ImpDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_095.ImpDistrColumn), Me.dt760_095.ImpDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpDistrU9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_095.ImpDistrU9Column), Me.dt760_095.ImpDistrU9Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_095.ImpDistrU9Column), value, Me.dt760_095.ImpDistrU9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpDistrU9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_095.ImpDistrU9Column), Me.dt760_095.ImpDistrU9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpDistrU10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_095.ImpDistrU10Column), Me.dt760_095.ImpDistrU10Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_095.ImpDistrU10Column), value, Me.dt760_095.ImpDistrU10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpDistrU10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_095.ImpDistrU10Column), Me.dt760_095.ImpDistrU10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CalImpDistrU10 is an Int16 column with no value check, unlike NaturaCessione.
        ''' </summary>
        Public Property CalImpDistrU10() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_095.CalImpDistrU10Column), Me.dt760_095.CalImpDistrU10Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_095.CalImpDistrU10Column), value, Me.dt760_095.CalImpDistrU10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fifth primary key column, so it must be set before the row is added,
        ''' and changing it later must keep the five-column key unique.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_095.Sys_NumArcColumn), Me.dt760_095.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_095.Sys_NumArcColumn), value, Me.dt760_095.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting this property replaces the number the auto-increment column assigned; a
        ''' duplicate value isn't refused, because the only unique constraint doesn't include this
        ''' column.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_095.Sys_IdentityColumn), Me.dt760_095.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_095.Sys_IdentityColumn), value, Me.dt760_095.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must be set before Add_760_095Row, because the column allows no nulls and has
        ''' no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_095.Sys_NumDicColumn), Me.dt760_095.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_095.Sys_NumDicColumn), value, Me.dt760_095.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
