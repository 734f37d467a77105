' Defines a typed DataSet holding one table, 760_010, plus a typed row class whose properties read
' and write that table's columns. The table holds mostly length-limited string columns and two
' integer system columns. A fresh dataset builds the table, its columns and its primary-key
' constraint through InitClass. A deserialized one rebuilds the layout from the stored XML schema,
' then binds its cached references through InitVars before the row data is loaded. The dataset
' keeps one field for its table and the table keeps one field per column, so both must be rebound
' by InitVars whenever the Tables or Columns collections are replaced, as both Clone overrides do.
' Each row caches its owning table so every property can index itself by that table's column
' objects, and three setters refuse values outside a fixed list by showing a message box instead
' of writing.
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_010
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table, read by the _760_010 property; it is not looked
    ''' up again, so it must be reassigned through InitClass or InitVars after Tables changes.
    ''' </summary>
    Private dt760_010 As _760_010DataTable

    ''' <summary>
    ''' Builds an empty dataset whose table already has every column and the primary key, ready for
    ''' New_760_010Row and Add_760_010Row.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Runs on deserialization: the layout is rebuilt from the stored schema first, and the rows
    ''' are loaded last by GetSerializationData, once the typed table and its cached fields exist.
    ''' </summary>
    Protected Sub New(info As SerializationInfo, context As StreamingContext)

        ' info.GetValue throws SerializationException when no XmlSchema entry exists, so the Else
        ' branch is reached only when the entry is present but holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (strSchema IsNot Nothing) Then
            ' A scratch DataSet parses the schema, so its tables and columns can be inspected and
            ' merged in without touching this instance until everything is read.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added before Merge so that Merge fills it rather than adding a
            ' plain DataTable under the same name, which InitVars could not cast. This constructor
            ' of the typed table builds no columns, so bridator columns come from the schema through
            ' Merge with MissingSchemaAction.Add.
            If (ds.Tables("760_010") IsNot Nothing) Then
                ' Only the name of the scratch table is used here; its columns arrive through the
                ' Merge below.
                Tables.Add(New _760_010DataTable(ds.Tables("760_010")))
            End If
            ' Name and constraint checking are taken from the stored schema instead of the values
            ' InitClass would set, so a round trip keeps them.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False, incoming values take precedence. MissingSchemaAction.Add
            ' copies into this dataset any columns and tables it lacks, including every column of
            ' the typed table.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' InitVars has to come after Merge, since the columns the table fields bind to only
            ' exist once Merge has added them.
            InitVars()
        Else
            ' No schema to rebuild from, so the default layout of the parameterless constructor is
            ' used instead.
            InitClass()
        End If
        ' DataSet.GetSerializationData reads the serialized row data out of info into the tables
        ' set up above.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table and bridator column fields by name. Call it whenever the Tables
    ''' collection is rebuilt. If no table named 760_010 exists, the field becomes Nothing and
    ''' _760_010 returns Nothing.
    ''' </summary>
    Friend Overloads Sub InitVars()
        ' CType fails with InvalidCastException if a table called 760_010 exists but is a plain
        ' DataTable rather than the typed one.
        dt760_010 = CType(Tables("760_010"), _760_010DataTable)
        If (dt760_010 IsNot Nothing) Then
            ' The table's own InitVars is needed too, because after Merge or Clone its column
            ' fields may still be Nothing or point at columns of another table.
            dt760_010.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        DataSetName = "ds760_010"
        ' With constraint checking on, the unique key built in the table's InitClass is enforced
        ' on every Rows.Add and on key edits.
        EnforceConstraints = True
        dt760_010 = New _760_010DataTable
        ' Adding the table to Tables is what lets InitVars and GetTabellaByType find it later by
        ' name or by type.
        Tables.Add(dt760_010)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of the DataSet designer serialization; the
    ''' constructors rebuild it themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: Relations are not emitted, and this dataset defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches.
    ''' Passing GetType(_760_010DataTable) returns the one typed table, while a base type such as
    ''' DataTableBase matches nothing, because the test is type equality, not inheritance.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim t As DataTable
        For Each t In Tables
            If Object.Equals(t.GetType(), objtype) Then
                ' The cast only succeeds for tables derived from DataTableBase; any other matching
                ' table type makes it throw InvalidCastException.
                Return CType(t, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so it goes stale if Tables is changed without
    ''' a call to InitVars.
    ''' </summary>
    Public ReadOnly Property _760_010() As _760_010DataTable
        Get
            Return dt760_010
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The copy carries the schema but no rows; its cached table field is not valid until the
        ' InitVars call below.
        Dim cln As ds760_010 = CType(MyBase.Clone, ds760_010)
        ' Rebinds the copy's field by name to the table held in its own Tables, so _760_010 on the
        ' clone does not refer to this instance's table.
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for 760_010. Its column fields are filled either by InitClass, which creates the
    ''' columns, or by InitVars, which looks up existing ones by name; every typed row property
    ''' depends on them being set.
    ''' </summary>
    <DebuggerStepThrough()> _
      Public Class _760_010DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' One field per column, declared in the order InitClass adds them; rows use these objects
        ''' as keys into their values.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcQualifica As DataColumn
        Private dcCodAna As DataColumn
        Private dcDatVarCar As DataColumn
        Private dcOraVarCar As DataColumn
        Private dcDatVarAna As DataColumn
        Private dcOraVarAna As DataColumn
        Private dcSoggNonAnag As DataColumn
        Private dcCodFis As DataColumn
        Private dcCogn As DataColumn
        Private dcNome As DataColumn
        Private dcSesso As DataColumn
        Private dcDatNas As DataColumn
        Private dcCodComNas As DataColumn
        Private dcComNas As DataColumn
        Private dcProNas As DataColumn
        Private dcCarica As DataColumn
        Private dcDataCarica As DataColumn
        Private dcCodComRes As DataColumn
        Private dcComRes As DataColumn
        Private dcProRes As DataColumn
        Private dcIndRes As DataColumn
        Private dcCapRes As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Used for a fresh table: creates every column and the key, then assigns the base-class
        ''' settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_010")
            InitClass()
            ' The same five settings are assigned in both constructors, so a table built either
            ' way carries identical values.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Copies only the name of the given table: no columns, constraints or rows are taken from
        ''' it, and the column fields stay Nothing until InitVars runs.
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
        ''' Looks the columns up by name. A column missing from the table leaves bridator field Nothing,
        ''' and the matching row property then fails when it indexes the row with it.
        ''' </summary>
        Friend Sub InitVars()
            ' Columns("name") returns Nothing rather than throwing when the name is absent, so a
            ' schema without a column is only noticed when a row property uses it.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcKeyCodFis = MyBase.Columns("KeyCodFis")
            dcQualifica = MyBase.Columns("Qualifica")
            dcCodAna = MyBase.Columns("CodAna")
            dcDatVarCar = MyBase.Columns("DatVarCar")
            dcOraVarCar = MyBase.Columns("OraVarCar")
            dcDatVarAna = MyBase.Columns("DatVarAna")
            dcOraVarAna = MyBase.Columns("OraVarAna")
            dcSoggNonAnag = MyBase.Columns("SoggNonAnag")
            dcCodFis = MyBase.Columns("CodFis")
            dcCogn = MyBase.Columns("Cogn")
            dcNome = MyBase.Columns("Nome")
            dcSesso = MyBase.Columns("Sesso")
            dcDatNas = MyBase.Columns("DatNas")
            dcCodComNas = MyBase.Columns("CodComNas")
            dcComNas = MyBase.Columns("ComNas")
            dcProNas = MyBase.Columns("ProNas")
            dcCarica = MyBase.Columns("Carica")
            dcDataCarica = MyBase.Columns("DataCarica")
            dcCodComRes = MyBase.Columns("CodComRes")
            dcComRes = MyBase.Columns("ComRes")
            dcProRes = MyBase.Columns("ProRes")
            dcIndRes = MyBase.Columns("IndRes")
            dcCapRes = MyBase.Columns("CapRes")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order, each added before the next, so column index i
        ''' matches the i-th field. MaxLength limits the string columns, and DataColumn raises
        ''' ArgumentException when a longer string is stored, for example "AB" into FLAG, whose
        ''' limit is 1.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK extended property is only metadata carried on the column. The table's real
            ' primary key is the constraint built at the end of this method, over a different set
            ' of columns.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, MappingType.Element)
            dcKeyCodFis.MaxLength = 16
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyCodFis)
            dcQualifica = New DataColumn("Qualifica", GetType(System.String), Nothing, MappingType.Element)
            dcQualifica.MaxLength = 1
            dcQualifica.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcQualifica)
            dcCodAna = New DataColumn("CodAna", GetType(System.String), Nothing, MappingType.Element)
            dcCodAna.MaxLength = 12
            dcCodAna.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodAna)
            dcDatVarCar = New DataColumn("DatVarCar", GetType(System.String), Nothing, MappingType.Element)
            dcDatVarCar.MaxLength = 8
            MyBase.Columns.Add(dcDatVarCar)
            dcOraVarCar = New DataColumn("OraVarCar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVarCar.MaxLength = 6
            MyBase.Columns.Add(dcOraVarCar)
            dcDatVarAna = New DataColumn("DatVarAna", GetType(System.String), Nothing, MappingType.Element)
            dcDatVarAna.MaxLength = 8
            MyBase.Columns.Add(dcDatVarAna)
            dcOraVarAna = New DataColumn("OraVarAna", GetType(System.String), Nothing, MappingType.Element)
            dcOraVarAna.MaxLength = 6
            MyBase.Columns.Add(dcOraVarAna)
            dcSoggNonAnag = New DataColumn("SoggNonAnag", GetType(System.String), Nothing, MappingType.Element)
            dcSoggNonAnag.MaxLength = 1
            MyBase.Columns.Add(dcSoggNonAnag)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, MappingType.Element)
            dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)
            dcCogn = New DataColumn("Cogn", GetType(System.String), Nothing, MappingType.Element)
            dcCogn.MaxLength = 20
            MyBase.Columns.Add(dcCogn)
            dcNome = New DataColumn("Nome", GetType(System.String), Nothing, MappingType.Element)
            dcNome.MaxLength = 20
            MyBase.Columns.Add(dcNome)
            dcSesso = New DataColumn("Sesso", GetType(System.String), Nothing, MappingType.Element)
            dcSesso.MaxLength = 1
            MyBase.Columns.Add(dcSesso)
            dcDatNas = New DataColumn("DatNas", GetType(System.String), Nothing, MappingType.Element)
            dcDatNas.MaxLength = 8
            MyBase.Columns.Add(dcDatNas)
            dcCodComNas = New DataColumn("CodComNas", GetType(System.String), Nothing, MappingType.Element)
            dcCodComNas.MaxLength = 4
            MyBase.Columns.Add(dcCodComNas)
            dcComNas = New DataColumn("ComNas", GetType(System.String), Nothing, MappingType.Element)
            dcComNas.MaxLength = 28
            MyBase.Columns.Add(dcComNas)
            dcProNas = New DataColumn("ProNas", GetType(System.String), Nothing, MappingType.Element)
            dcProNas.MaxLength = 2
            MyBase.Columns.Add(dcProNas)
            dcCarica = New DataColumn("Carica", GetType(System.String), Nothing, MappingType.Element)
            dcCarica.MaxLength = 1
            MyBase.Columns.Add(dcCarica)
            dcDataCarica = New DataColumn("DataCarica", GetType(System.String), Nothing, MappingType.Element)
            dcDataCarica.MaxLength = 8
            MyBase.Columns.Add(dcDataCarica)
            dcCodComRes = New DataColumn("CodComRes", GetType(System.String), Nothing, MappingType.Element)
            dcCodComRes.MaxLength = 4
            MyBase.Columns.Add(dcCodComRes)
            dcComRes = New DataColumn("ComRes", GetType(System.String), Nothing, MappingType.Element)
            dcComRes.MaxLength = 28
            MyBase.Columns.Add(dcComRes)
            dcProRes = New DataColumn("ProRes", GetType(System.String), Nothing, MappingType.Element)
            dcProRes.MaxLength = 2
            MyBase.Columns.Add(dcProRes)
            dcIndRes = New DataColumn("IndRes", GetType(System.String), Nothing, MappingType.Element)
            dcIndRes.MaxLength = 30
            MyBase.Columns.Add(dcIndRes)
            dcCapRes = New DataColumn("CapRes", GetType(System.String), Nothing, MappingType.Element)
            dcCapRes.MaxLength = 5
            MyBase.Columns.Add(dcCapRes)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' AllowDBNull False together with AutoIncrement means every row gets a value without
            ' the caller setting one.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' Values come from the table at NewRow time, starting at 1 and rising by 1. In a fresh
            ' table the first three rows created get 1, 2 and 3, even if one of them is never
            ' added.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            ' Unlike Sys_Identity, this column has no auto value or default, so a row added before
            ' Sys_NumDic is set fails on Rows.Add with NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' Passing True makes this constraint the table's primary key. The four columns then
            ' get AllowDBNull False, and while EnforceConstraints is on, Rows.Add throws
            ' ConstraintException for a duplicate key. FindByKey relies on this key and on bridator
            ' column order.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_010", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' The column properties below hand out the cached fields; each is Nothing until InitClass
        ''' or InitVars has set it.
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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
        Get
            Return dcChiavePadre
        End Get
      End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
        Get
            Return dcChiaveCustom
        End Get
      End Property

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
        Get
            Return dcKeyCodFis
        End Get
      End Property

        Public ReadOnly Property QualificaColumn() As DataColumn
        Get
            Return dcQualifica
        End Get
      End Property

        Public ReadOnly Property CodAnaColumn() As DataColumn
        Get
            Return dcCodAna
        End Get
      End Property

        Public ReadOnly Property DatVarCarColumn() As DataColumn
        Get
            Return dcDatVarCar
        End Get
      End Property

        Public ReadOnly Property OraVarCarColumn() As DataColumn
        Get
            Return dcOraVarCar
        End Get
      End Property

        Public ReadOnly Property DatVarAnaColumn() As DataColumn
        Get
            Return dcDatVarAna
        End Get
      End Property

        Public ReadOnly Property OraVarAnaColumn() As DataColumn
        Get
            Return dcOraVarAna
        End Get
      End Property

        Public ReadOnly Property SoggNonAnagColumn() As DataColumn
        Get
            Return dcSoggNonAnag
        End Get
      End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
        Get
            Return dcCodFis
        End Get
      End Property

        Public ReadOnly Property CognColumn() As DataColumn
        Get
            Return dcCogn
        End Get
      End Property

        Public ReadOnly Property NomeColumn() As DataColumn
        Get
            Return dcNome
        End Get
      End Property

        Public ReadOnly Property SessoColumn() As DataColumn
        Get
            Return dcSesso
        End Get
      End Property

        Public ReadOnly Property DatNasColumn() As DataColumn
        Get
            Return dcDatNas
        End Get
      End Property

        Public ReadOnly Property CodComNasColumn() As DataColumn
        Get
            Return dcCodComNas
        End Get
      End Property

        Public ReadOnly Property ComNasColumn() As DataColumn
        Get
            Return dcComNas
        End Get
      End Property

        Public ReadOnly Property ProNasColumn() As DataColumn
        Get
            Return dcProNas
        End Get
      End Property

        Public ReadOnly Property CaricaColumn() As DataColumn
        Get
            Return dcCarica
        End Get
      End Property

        Public ReadOnly Property DataCaricaColumn() As DataColumn
        Get
            Return dcDataCarica
        End Get
      End Property

        Public ReadOnly Property CodComResColumn() As DataColumn
        Get
            Return dcCodComRes
        End Get
      End Property

        Public ReadOnly Property ComResColumn() As DataColumn
        Get
            Return dcComRes
        End Get
      End Property

        Public ReadOnly Property ProResColumn() As DataColumn
        Get
            Return dcProRes
        End Get
      End Property

        Public ReadOnly Property IndResColumn() As DataColumn
        Get
            Return dcIndRes
        End Get
      End Property

        Public ReadOnly Property CapResColumn() As DataColumn
        Get
            Return dcCapRes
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
        ''' Rows.Count also counts rows marked Deleted until AcceptChanges removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access over Rows; an index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException, and a Deleted row is still returned.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_010Row
            Get
                Return CType(Rows(index), _760_010Row)
            End Get
        End Property

        ''' <summary>
        ''' InitVars binds the column fields to the columns of the copy, so the typed column
        ''' properties of the clone refer to bridator own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The base Clone creates an empty copy with the same columns and constraints but no
            ' rows.
            Dim cln As _760_010DataTable = CType(MyBase.Clone, _760_010DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_010Row() As _760_010Row
            ' The new row is detached: it gets its Sys_Identity value now, but is not in Rows and
            ' is not checked against the key until Add_760_010Row is called.
            Return CType(NewRow, _760_010Row)
        End Function

        Public Sub Remove_760_010Row(ByVal row As _760_010Row)
            ' Rows.Remove takes the row out of the collection at once rather than marking it
            ' Deleted as DataRow.Delete does, so no deletion stays pending for it in the change
            ' tracking.
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_010Row(ByVal row As _760_010Row)
            ' Key checking happens here: a duplicate on the four key columns throws
            ' ConstraintException, and a missing Sys_NumDic throws NoNullAllowedException.
            Rows.Add(row)
        End Sub

        Public Overloads Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Enumerates the DataRow objects of Rows as Object, so For Each over the table yields
            ' rows that the caller casts to _760_010Row.
            Return Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this, so every row this table creates is a _760_010Row; the casts in
            ' New_760_010Row, Item and FindByKey rely on that.
            Return New _760_010Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row class to use when it creates row arrays, for
            ' example in Select.
            Return GetType(_760_010Row)
        End Function

        ''' <summary>
        ''' The argument order must match the column order of the key constraint in InitClass.
        ''' FindByKey("A", "B", "001", 5) returns the row with those four values, or Nothing if
        ''' there is none.
        ''' </summary>
        Public Overloads Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_010Row
            ' Rows.Find throws MissingPrimaryKeyException when the table has no primary key, as
            ' with a table built only from a schema that carried none.
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_010Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row of 760_010. Each property reads and writes bridator column through the helpers of
    ''' DataRowBase. Qualifica, Sesso and Carica check the value before writing it.
    ''' </summary>
    <DebuggerStepThrough()> _
        Public Class _760_010Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cached once so each property can reach the column objects without casting
        ''' Table again.
        ''' </summary>
        Private dt760_010 As _760_010DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The DataRowBuilder has already tied the row to its table, so Table is valid here.
            dt760_010 = CType(Table, _760_010DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Me(column) reads the current value, which is DBNull for an empty field; the base
                ' helper receives that value together with the column name.
                Return GetFieldString(Me(dt760_010.FLAGColumn), dt760_010.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Every setter passes the current value, the new value and the column name to the
                ' base SetField helper rather than writing to the row directly.
                SetField(Me(dt760_010.FLAGColumn), Value, dt760_010.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_010.DatVarColumn), dt760_010.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.DatVarColumn), Value, dt760_010.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_010.OraVarColumn), dt760_010.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.OraVarColumn), Value, dt760_010.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_010.FlagEditColumn), dt760_010.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.FlagEditColumn), Value, dt760_010.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_010.ChiavePadreColumn), dt760_010.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ChiavePadre is part of the primary key, so on an attached row a change that
                ' duplicates another row's key raises ConstraintException.
                SetField(Me(dt760_010.ChiavePadreColumn), Value, dt760_010.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_010.ChiaveCustomColumn), dt760_010.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ChiaveCustom is also a key column and has the same duplicate-key rule as
                ' ChiavePadre.
                SetField(Me(dt760_010.ChiaveCustomColumn), Value, dt760_010.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return GetFieldString(Me(dt760_010.KeyCodFisColumn), dt760_010.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.KeyCodFisColumn), Value, dt760_010.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Qualifica() As String
            Get
                Return GetFieldString(Me(dt760_010.QualificaColumn), dt760_010.QualificaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The check looks Value up among the entries of " |A|B|C". Only a single
                ' space, A, B or C passes. A Nothing value skips the check and is written,
                ' which clears the column.
                If Value IsNot Nothing AndAlso Not (" |A|B|C".Split("|"c).Contains(Value.ToString)) Then
                    ' MsgBox shows a modal dialog and Return leaves the column unchanged; the
                    ' caller gets no exception or return value saying that the write was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Qualifica della tabella 760_010", Value.ToString))
                    Return
                End If
                SetField(Me(dt760_010.QualificaColumn), Value, dt760_010.QualificaColumn.ColumnName)
            End Set
        End Property

        Public Property CodAna() As String
            Get
                Return GetFieldString(Me(dt760_010.CodAnaColumn), dt760_010.CodAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.CodAnaColumn), Value, dt760_010.CodAnaColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarCar() As String
            Get
                Return GetFieldString(Me(dt760_010.DatVarCarColumn), dt760_010.DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.DatVarCarColumn), Value, dt760_010.DatVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarCar() As String
            Get
                Return GetFieldString(Me(dt760_010.OraVarCarColumn), dt760_010.OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.OraVarCarColumn), Value, dt760_010.OraVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarAna() As String
            Get
                Return GetFieldString(Me(dt760_010.DatVarAnaColumn), dt760_010.DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.DatVarAnaColumn), Value, dt760_010.DatVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAna() As String
            Get
                Return GetFieldString(Me(dt760_010.OraVarAnaColumn), dt760_010.OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.OraVarAnaColumn), Value, dt760_010.OraVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property SoggNonAnag() As String
            Get
                Return GetFieldString(Me(dt760_010.SoggNonAnagColumn), dt760_010.SoggNonAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.SoggNonAnagColumn), Value, dt760_010.SoggNonAnagColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt760_010.CodFisColumn), dt760_010.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.CodFisColumn), Value, dt760_010.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Cogn() As String
            Get
                Return GetFieldString(Me(dt760_010.CognColumn), dt760_010.CognColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.CognColumn), Value, dt760_010.CognColumn.ColumnName)
            End Set
        End Property

        Public Property Nome() As String
            Get
                Return GetFieldString(Me(dt760_010.NomeColumn), dt760_010.NomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.NomeColumn), Value, dt760_010.NomeColumn.ColumnName)
            End Set
        End Property

        Public Property Sesso() As String
            Get
                Return GetFieldString(Me(dt760_010.SessoColumn), dt760_010.SessoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This looks Value up among the entries of " |M|F". Only a space, M or F
                ' passes. Nothing skips the check and clears the column. On
                ' rejection the old value stays and only a message box is shown.
                If Value IsNot Nothing AndAlso Not (" |M|F".Split("|"c).Contains(Value.ToString)) Then
                    ' Contains on the split array compares whole strings exactly and
                    ' case-sensitively, so "m" or "M " is refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella 760_010", Value.ToString))
                    Return
                End If
                SetField(Me(dt760_010.SessoColumn), Value, dt760_010.SessoColumn.ColumnName)
            End Set
        End Property

        Public Property DatNas() As String
            Get
                Return GetFieldString(Me(dt760_010.DatNasColumn), dt760_010.DatNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.DatNasColumn), Value, dt760_010.DatNasColumn.ColumnName)
            End Set
        End Property

        Public Property CodComNas() As String
            Get
                Return GetFieldString(Me(dt760_010.CodComNasColumn), dt760_010.CodComNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.CodComNasColumn), Value, dt760_010.CodComNasColumn.ColumnName)
            End Set
        End Property

        Public Property ComNas() As String
            Get
                Return GetFieldString(Me(dt760_010.ComNasColumn), dt760_010.ComNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.ComNasColumn), Value, dt760_010.ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property ProNas() As String
            Get
                Return GetFieldString(Me(dt760_010.ProNasColumn), dt760_010.ProNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.ProNasColumn), Value, dt760_010.ProNasColumn.ColumnName)
            End Set
        End Property

        Public Property Carica() As String
            Get
                Return GetFieldString(Me(dt760_010.CaricaColumn), dt760_010.CaricaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This is a whole-entry test against " |1|2|3|4|5|6|8|9". For example, "7" is not in
                ' the list, so it is refused with a message box and the old value stays. " "
                ' and "1" are accepted, "" is refused. Nothing skips the check and clears the column.
                If Value IsNot Nothing AndAlso Not (" |1|2|3|4|5|6|8|9".Split("|"c).Contains(Value.ToString)) Then
                    ' Same rejection path as Qualifica: a modal dialog and an early Return, with
                    ' nothing reported to the calling code.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Carica della tabella 760_010", Value.ToString))
                    Return
                End If
                SetField(Me(dt760_010.CaricaColumn), Value, dt760_010.CaricaColumn.ColumnName)
            End Set
        End Property

        Public Property DataCarica() As String
            Get
                Return GetFieldString(Me(dt760_010.DataCaricaColumn), dt760_010.DataCaricaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.DataCaricaColumn), Value, dt760_010.DataCaricaColumn.ColumnName)
            End Set
        End Property

        Public Property CodComRes() As String
            Get
                Return GetFieldString(Me(dt760_010.CodComResColumn), dt760_010.CodComResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.CodComResColumn), Value, dt760_010.CodComResColumn.ColumnName)
            End Set
        End Property

        Public Property ComRes() As String
            Get
                Return GetFieldString(Me(dt760_010.ComResColumn), dt760_010.ComResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.ComResColumn), Value, dt760_010.ComResColumn.ColumnName)
            End Set
        End Property

        Public Property ProRes() As String
            Get
                Return GetFieldString(Me(dt760_010.ProResColumn), dt760_010.ProResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.ProResColumn), Value, dt760_010.ProResColumn.ColumnName)
            End Set
        End Property

        Public Property IndRes() As String
            Get
                Return GetFieldString(Me(dt760_010.IndResColumn), dt760_010.IndResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.IndResColumn), Value, dt760_010.IndResColumn.ColumnName)
            End Set
        End Property

        Public Property CapRes() As String
            Get
                Return GetFieldString(Me(dt760_010.CapResColumn), dt760_010.CapResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_010.CapResColumn), Value, dt760_010.CapResColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_010.Sys_NumArcColumn), dt760_010.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Sys_NumArc is one of the four key columns; FindByKey matches it as an exact
                ' string.
                SetField(Me(dt760_010.Sys_NumArcColumn), Value, dt760_010.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' GetFieldInt is the integer counterpart of GetFieldString and is used for both
                ' Int32 columns.
                Return GetFieldInt(Me(dt760_010.Sys_IdentityColumn), dt760_010.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Writing this overrides the auto-increment value. On an attached row it changes
                ' the primary key, so a value already used by a row with the same other three key
                ' parts raises ConstraintException.
                SetField(Me(dt760_010.Sys_IdentityColumn), Value, dt760_010.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_010.Sys_NumDicColumn), dt760_010.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Setting this before the row is added is what satisfies the AllowDBNull False
                ' rule on Sys_NumDic.
                SetField(Me(dt760_010.Sys_NumDicColumn), Value, dt760_010.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
