' Defines a typed DataSet holding one table named 760_127, together with that table's typed table
' class and typed row class. The DataSet gets the table in one of two ways: InitClass builds it
' with a fixed set of columns, or, on deserialization, the columns come from an XML schema carried
' in the serialization info. The cached table and column fields are filled either directly by
' InitClass or afterwards by InitVars, which looks each one up by name. Row properties reach their
' values only through the column fields cached on the owning table, so those fields must be set
' before any row property is used. The table's primary key is a five-column unique constraint, and
' FindByKey depends on it.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
 ''' Represents a strongly typed in-memory cache of data.
 ''' </summary>

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_127
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the table named 760_127 in Tables. It is set by InitClass or InitVars
    ''' and returned by the _760_127 property. It is Nothing when a deserialized schema had no table
    ''' of that name.
    ''' </summary>
    Private dt760_127 As _760_127DataTable


#Region "Costruttori"
#Region "Costruttore()"
    ''' <summary>
    ''' Builds a DataSet whose table, columns and key constraint are already in place, all through
    ''' InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

#End Region
#Region "Costruttore(SerializationInfo, StreamingContext)"
    ''' <summary>
    ''' Deserialization constructor. No MyBase call is written, so by VB's rules the base's
    ''' parameterless constructor runs first. The table's shape comes from the XmlSchema entry when
    ''' one is present, and from InitClass otherwise. GetSerializationData runs last in both
    ''' branches, once a table exists for the serialized data to load into.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)

        ' SerializationInfo.GetValue throws SerializationException when the info has no XmlSchema
        ' entry at all. The Nothing test below therefore only covers an entry that was stored as
        ' Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            ' The schema is parsed into a separate DataSet first, so that the table's presence can
            ' be checked and the DataSet name and constraint setting copied before the merge.
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_127")) Is Nothing) Then
                ' This table constructor skips InitClass, so bridator columns come only from the schema
                ' merged below. Any column name missing from that schema leaves bridator cached column
                ' field Nothing after InitVars.
                Me.Tables.Add(New _760_127DataTable(ds.Tables("760_127")))
            End If
            ' Copying EnforceConstraints from the schema means the unique key is checked only if
            ' the serialized DataSet had checking turned on.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings in the columns, constraints and tables of
            ' the parsed schema, including the columns that the typed table was created without.
            ' Any schema table other than 760_127 arrives as an ordinary DataTable, not as a typed
            ' one.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to follow Merge, because only now do the table's columns exist for the
            ' by-name lookups to find.
            Me.InitVars()
        Else
            ' With no schema, the fixed table definition from InitClass is used instead.
            Me.InitClass()
        End If
        ' Runs in both branches, after the table has been created.
        Me.GetSerializationData(info, context)
    End Sub

#End Region
#End Region

    ''' <summary>
    ''' Re-reads the table field by name from Tables and, when the table is there, has the table
    ''' re-read its column fields. It is used after deserialization and after Clone; at those points
    ''' the fields would otherwise be Nothing or would point at another instance's objects.
    ''' </summary>
    Friend Sub InitVars()
        ' The CType throws InvalidCastException if a table named 760_127 exists but is not a
        ' _760_127DataTable.
        Me.dt760_127 = CType(MyBase.Tables("760_127"), _760_127DataTable)

        ' A missing table leaves the field Nothing instead of throwing, and the _760_127 property
        ' then returns Nothing.
        If Not Me.dt760_127 Is Nothing Then
            Me.dt760_127.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Names the DataSet and turns constraint checking on, so the table's unique key is enforced as
    ''' rows are added. The table arrives already complete, because its own constructor ran its
    ''' InitClass.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds760_127"
        MyBase.EnforceConstraints = True
        Me.dt760_127 = New _760_127DataTable()
        Me.Tables.Add(Me.dt760_127)
    End Sub


#Region "Metodi ShouldSerialize Tables e Relations"
    ''' <summary>
    ''' Returning False for both keeps the Tables and Relations collections out of designer-style
    ''' property serialization. The table is instead rebuilt by InitClass or from the XmlSchema
    ''' entry read in the serialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

    ''' <summary>
    ''' Scans Tables in collection order and returns the first table whose runtime type equals
    ''' objtype exactly. A subclass of objtype does not match, because the Type objects are compared
    ''' for equality, not for assignability. The function returns Nothing when no table matches or
    ''' objtype is Nothing. For example, with the typed table present, GetType(_760_127DataTable)
    ''' returns it, while GetType(DataTableBase) returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        For Each tabella As System.Data.DataTable In MyBase.Tables
            If (System.Object.Equals(tabella.GetType, objtype)) Then
                ' If objtype names a DataTable type that does not derive from DataTableBase, this
                ' CType throws InvalidCastException instead of returning Nothing.
                Return CType(tabella, DataTableBase)
            End If
        Next
        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so it reflects only what InitClass, InitVars
    ''' or Clone last set.
    ''' </summary>
    Public ReadOnly Property _760_127() As _760_127DataTable
        Get
            Return Me.dt760_127
        End Get
    End Property

    ''' <summary>
    ''' The clone gets bridator own table objects, so the cached field is refreshed from the clone's
    ''' Tables collection. Without this it would still point at this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_127 = CType(MyBase.Clone, ds760_127)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for 760_127. It keeps each DataColumn in a field that the row class reads
    ''' through the Column properties, creates every new row as a _760_127Row, and exposes rows by
    ''' index, by enumeration and by the five-column key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_127DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are filled by InitClass when the table is built here, or by InitVars when
        ''' the columns came from a schema or a clone. A field stays Nothing if its column name is
        ''' absent.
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
        Private dcDenomDip As DataColumn
        Private dcCostotrasf As DataColumn
        Private dcDatPart As DataColumn
        Private dcDatArr As DataColumn
        Private dcNumGG As DataColumn
        Private dcEstremiDoc As DataColumn
        Private dcCodComDest As DataColumn
        Private dcComDest As DataColumn
        Private dcProDest As DataColumn
        Private dcCapDest As DataColumn
        Private dcIndDest As DataColumn
        Private dcTipo As DataColumn
        Private dcRimbAll As DataColumn
        Private dcRimbVitto As DataColumn
        Private dcContB9CE As DataColumn
        Private dcContDivB9CE As DataColumn
        Private dcNumGGIta As DataColumn
        Private dcNumGGEst As DataColumn
        Private dcSpeTrasCorr As DataColumn
        Private dcTotCostiTras As DataColumn
        Private dcDedTrasferte As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#Region "Costruttori"
#Region "Costruttore()"
        ''' <summary>
        ''' Builds the full column set and key through InitClass, then assigns the base properties
        ''' below. The DataTable constructor assigns them the same values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_127")
            InitClass()

            ' These five base properties get identical values in both constructors, so a table
            ' rebuilt from a schema carries the same settings as one built here.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

#End Region
#Region "Costruttore(DataTable)"
        ''' <summary>
        ''' Takes only the name from table. Its columns, rows and constraints are not copied and
        ''' InitClass does not run, so the instance has no columns until something such as the
        ''' DataSet's Merge adds them and InitVars is called.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            ' Same base property values as the parameterless constructor.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

#End Region
#End Region

        ''' <summary>
        ''' Looks each column up by name in Columns and stores it in its field. DataColumnCollection
        ''' returns Nothing for an unknown name, so a missing column leaves its field Nothing. Any
        ''' row property using that column then throws when it uses the field.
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
            Me.dcDenomDip = MyBase.Columns("DenomDip")
            Me.dcCostotrasf = MyBase.Columns("Costotrasf")
            Me.dcDatPart = MyBase.Columns("DatPart")
            Me.dcDatArr = MyBase.Columns("DatArr")
            Me.dcNumGG = MyBase.Columns("NumGG")
            Me.dcEstremiDoc = MyBase.Columns("EstremiDoc")
            Me.dcCodComDest = MyBase.Columns("CodComDest")
            Me.dcComDest = MyBase.Columns("ComDest")
            Me.dcProDest = MyBase.Columns("ProDest")
            Me.dcCapDest = MyBase.Columns("CapDest")
            Me.dcIndDest = MyBase.Columns("IndDest")
            Me.dcTipo = MyBase.Columns("Tipo")
            Me.dcRimbAll = MyBase.Columns("RimbAll")
            Me.dcRimbVitto = MyBase.Columns("RimbVitto")
            Me.dcContB9CE = MyBase.Columns("ContB9CE")
            Me.dcContDivB9CE = MyBase.Columns("ContDivB9CE")
            Me.dcNumGGIta = MyBase.Columns("NumGGIta")
            Me.dcNumGGEst = MyBase.Columns("NumGGEst")
            Me.dcSpeTrasCorr = MyBase.Columns("SpeTrasCorr")
            Me.dcTotCostiTras = MyBase.Columns("TotCostiTras")
            Me.dcDedTrasferte = MyBase.Columns("DedTrasferte")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Columns are added in a fixed order, and the unique constraint at the end needs all bridator
        ''' key columns already created. The MaxLength values are enforced by DataColumn: assigning
        ''' a longer string throws an ArgumentException.
        ''' </summary>
        Private Sub InitClass()

            ' Every column is created with no expression and is mapped as an XML element. String
            ' columns get a MaxLength; numeric columns do not.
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
            ' The PK extended property is only metadata on the column, and DataColumn itself does
            ' nothing with it. The key behaviour comes from the unique constraint at the end of
            ' InitClass.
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

            ' Calcolo and Tipo are Int16 columns whose row setters accept only a few values. The
            ' column itself accepts any Int16, so a value written directly through the DataRow
            ' indexer bypasses that check.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)

            Me.dcDenomDip = New DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDenomDip.MaxLength = 60
            MyBase.Columns.Add(Me.dcDenomDip)

            ' Costotrasf, SpeTrasCorr, TotCostiTras and DedTrasferte are Int64 columns. Their row
            ' properties also have a read-only overload whose Boolean argument is passed on to the
            ' base getter.
            Me.dcCostotrasf = New DataColumn("Costotrasf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCostotrasf)

            Me.dcDatPart = New DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatPart.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatPart)

            Me.dcDatArr = New DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatArr.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatArr)

            Me.dcNumGG = New DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumGG)

            Me.dcEstremiDoc = New DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEstremiDoc.MaxLength = 10
            MyBase.Columns.Add(Me.dcEstremiDoc)

            Me.dcCodComDest = New DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComDest.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComDest)

            Me.dcComDest = New DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComDest.MaxLength = 28
            MyBase.Columns.Add(Me.dcComDest)

            Me.dcProDest = New DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProDest.MaxLength = 2
            MyBase.Columns.Add(Me.dcProDest)

            Me.dcCapDest = New DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCapDest.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapDest)

            Me.dcIndDest = New DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIndDest.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndDest)

            Me.dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipo)

            Me.dcRimbAll = New DataColumn("RimbAll", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRimbAll.MaxLength = 1
            MyBase.Columns.Add(Me.dcRimbAll)

            Me.dcRimbVitto = New DataColumn("RimbVitto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRimbVitto.MaxLength = 1
            MyBase.Columns.Add(Me.dcRimbVitto)

            Me.dcContB9CE = New DataColumn("ContB9CE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcContB9CE.MaxLength = 1
            MyBase.Columns.Add(Me.dcContB9CE)

            Me.dcContDivB9CE = New DataColumn("ContDivB9CE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcContDivB9CE.MaxLength = 1
            MyBase.Columns.Add(Me.dcContDivB9CE)

            Me.dcNumGGIta = New DataColumn("NumGGIta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumGGIta)

            Me.dcNumGGEst = New DataColumn("NumGGEst", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumGGEst)

            Me.dcSpeTrasCorr = New DataColumn("SpeTrasCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpeTrasCorr)

            Me.dcTotCostiTras = New DataColumn("TotCostiTras", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotCostiTras)

            Me.dcDedTrasferte = New DataColumn("DedTrasferte", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDedTrasferte)

            ' Sys_NumArc carries no PK extended property, yet it is the fifth column of the unique
            ' key built below.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            ' AutoIncrement with seed 1 and step 1 numbers the rows added to an empty table 1, 2,
            ' 3 and so on when the caller leaves the column unset. Because AllowDBNull is False,
            ' no row can hold DBNull here.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            ' Sys_NumDic has no default or generated value and disallows DBNull. Every row must
            ' therefore be given a value before it is added, or the add throws
            ' NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' Passing True makes this constraint the primary key: PrimaryKey becomes these five
            ' columns in this order, and they reject DBNull. While EnforceConstraints is True, a
            ' second row whose five key values match an existing row throws ConstraintException; a
            ' row that differs in any one of them, even only in Sys_NumArc, is accepted. String
            ' comparison follows CaseSensitive, which defaults to False, so keys that differ only
            ' in letter case count as equal.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_127", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' Each Column property returns the field set by InitClass or InitVars. It is Nothing when
        ''' the schema the table was built from lacked that column.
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

        Public ReadOnly Property DenomDipColumn() As DataColumn
            Get
                Return Me.dcDenomDip
            End Get
        End Property

        Public ReadOnly Property CostotrasfColumn() As DataColumn
            Get
                Return Me.dcCostotrasf
            End Get
        End Property

        Public ReadOnly Property DatPartColumn() As DataColumn
            Get
                Return Me.dcDatPart
            End Get
        End Property

        Public ReadOnly Property DatArrColumn() As DataColumn
            Get
                Return Me.dcDatArr
            End Get
        End Property

        Public ReadOnly Property NumGGColumn() As DataColumn
            Get
                Return Me.dcNumGG
            End Get
        End Property

        Public ReadOnly Property EstremiDocColumn() As DataColumn
            Get
                Return Me.dcEstremiDoc
            End Get
        End Property

        Public ReadOnly Property CodComDestColumn() As DataColumn
            Get
                Return Me.dcCodComDest
            End Get
        End Property

        Public ReadOnly Property ComDestColumn() As DataColumn
            Get
                Return Me.dcComDest
            End Get
        End Property

        Public ReadOnly Property ProDestColumn() As DataColumn
            Get
                Return Me.dcProDest
            End Get
        End Property

        Public ReadOnly Property CapDestColumn() As DataColumn
            Get
                Return Me.dcCapDest
            End Get
        End Property

        Public ReadOnly Property IndDestColumn() As DataColumn
            Get
                Return Me.dcIndDest
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return Me.dcTipo
            End Get
        End Property

        Public ReadOnly Property RimbAllColumn() As DataColumn
            Get
                Return Me.dcRimbAll
            End Get
        End Property

        Public ReadOnly Property RimbVittoColumn() As DataColumn
            Get
                Return Me.dcRimbVitto
            End Get
        End Property

        Public ReadOnly Property ContB9CEColumn() As DataColumn
            Get
                Return Me.dcContB9CE
            End Get
        End Property

        Public ReadOnly Property ContDivB9CEColumn() As DataColumn
            Get
                Return Me.dcContDivB9CE
            End Get
        End Property

        Public ReadOnly Property NumGGItaColumn() As DataColumn
            Get
                Return Me.dcNumGGIta
            End Get
        End Property

        Public ReadOnly Property NumGGEstColumn() As DataColumn
            Get
                Return Me.dcNumGGEst
            End Get
        End Property

        Public ReadOnly Property SpeTrasCorrColumn() As DataColumn
            Get
                Return Me.dcSpeTrasCorr
            End Get
        End Property

        Public ReadOnly Property TotCostiTrasColumn() As DataColumn
            Get
                Return Me.dcTotCostiTras
            End Get
        End Property

        Public ReadOnly Property DedTrasferteColumn() As DataColumn
            Get
                Return Me.dcDedTrasferte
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
        ''' Counts everything in Rows, including rows marked Deleted whose changes have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Int32
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position. An index outside 0 to Count-1 makes Rows throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_127Row
            Get
                Return CType(MyBase.Rows(index), _760_127Row)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the base Clone, this re-reads the column fields from the clone's own Columns.
        ''' Without that step, the clone's Column properties and its rows would use this table's
        ''' DataColumn objects.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_127DataTable = CType(MyBase.Clone, _760_127DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast succeeds. The row has this
        ''' table's columns but stays detached until Add_760_127Row is called.
        ''' </summary>
        Public Function New_760_127Row() As _760_127Row
            Return CType(Me.NewRow, _760_127Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of only marking it
        ''' Deleted, so no pending deletion remains for a later update. A row belonging to another
        ''' table raises ArgumentException.
        ''' </summary>
        Public Sub Remove_760_127Row(ByVal row As _760_127Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add checks the row against the columns and constraints. It throws when Sys_NumDic
        ''' is unset, a key column is DBNull, the five-column key duplicates an existing row, or the
        ''' row is already in a table.
        ''' </summary>
        Public Overloads Sub Add_760_127Row(ByVal row As _760_127Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Returns the Rows enumerator directly, so For Each over the table yields each row as
        ''' Object, to be cast to _760_127Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, including in NewRow and while loading
        ''' data, so every row in this table is a _760_127Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_127Row(builder)
        End Function

        ''' <summary>
        ''' DataTable uses this type when it creates arrays of this table's rows, for example the
        ''' array returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_127Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the values against PrimaryKey, so they must come in key order:
        ''' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc. It returns
        ''' Nothing when no row matches. It throws MissingPrimaryKeyException if the table has no
        ''' primary key, which happens when the columns came from a schema that defined none.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_127Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_127Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reaches its column through the owning table's cached field and
    ''' reads or writes it through the base helpers, passing the column's current value and its
    ''' name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_127Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cast once in the constructor and used by every property for its column
        ''' lookup.
        ''' </summary>
        Private dt760_127 As _760_127DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table that created the row through NewRowFromBuilder, here the typed
            ' table, so the cast succeeds.
            Me.dt760_127 = CType(Me.Table, _760_127DataTable)
        End Sub

        ''' <summary>
        ''' GetFieldString and SetField receive the column's current value and its name. The column
        ''' is reached through the table's cached FLAGColumn, which must not be Nothing.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.FLAGColumn), Me.dt760_127.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.FLAGColumn), Value, Me.dt760_127.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.DatVarColumn), Me.dt760_127.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.DatVarColumn), Value, Me.dt760_127.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.OraVarColumn), Me.dt760_127.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.OraVarColumn), Value, Me.dt760_127.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.FlagEditColumn), Me.dt760_127.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.FlagEditColumn), Value, Me.dt760_127.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic is the first of the five key columns. Changing it on a row already in the
        ''' table re-checks the unique key.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.ChiavePadreDicColumn), Me.dt760_127.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.ChiavePadreDicColumn), Value, Me.dt760_127.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.ChiavePadreCustomColumn), Me.dt760_127.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.ChiavePadreCustomColumn), Value, Me.dt760_127.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.ChiaveCustomColumn), Me.dt760_127.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.ChiaveCustomColumn), Value, Me.dt760_127.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.ChiaveMovColumn), Me.dt760_127.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.ChiaveMovColumn), Value, Me.dt760_127.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_127.CalcoloColumn), Me.dt760_127.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Substring test of Value's text against the literal 0|1, which lets only 0 and 1
                ' through. For example, 1 gives the text 1, which is found, so the value is
                ' stored; 5 and 10 give 5 and 10, which are not found, so they are rejected.
                If ("0|1".Contains(Value.ToString)) = False Then
                    ' MsgBox opens a modal dialog, and the property then exits without writing.
                    ' The column keeps its old value, and the caller gets no exception or result
                    ' that would signal the rejection.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_127", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt760_127.CalcoloColumn), Value, Me.dt760_127.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property DenomDip() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.DenomDipColumn), Me.dt760_127.DenomDipColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.DenomDipColumn), Value, Me.dt760_127.DenomDipColumn.ColumnName)
            End Set
        End Property

        Public Property Costotrasf() As Int64
            Get
                ' The plain getter always passes False as the Boolean argument of GetFieldlong.
                ' The read-only overload below lets the caller choose that argument.
                Return MyBase.GetFieldlong(Me(Me.dt760_127.CostotrasfColumn), Me.dt760_127.CostotrasfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_127.CostotrasfColumn), Value, Me.dt760_127.CostotrasfColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read as the plain getter, but bolNegative is passed to GetFieldlong unchanged. This
        ''' overload has no setter.
        ''' </summary>
        Public ReadOnly Property Costotrasf(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_127.CostotrasfColumn), Me.dt760_127.CostotrasfColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DatPart() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.DatPartColumn), Me.dt760_127.DatPartColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.DatPartColumn), Value, Me.dt760_127.DatPartColumn.ColumnName)
            End Set
        End Property

        Public Property DatArr() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.DatArrColumn), Me.dt760_127.DatArrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.DatArrColumn), Value, Me.dt760_127.DatArrColumn.ColumnName)
            End Set
        End Property

        Public Property NumGG() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_127.NumGGColumn), Me.dt760_127.NumGGColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(Me(Me.dt760_127.NumGGColumn), Value, Me.dt760_127.NumGGColumn.ColumnName)
            End Set
        End Property

        Public Property EstremiDoc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.EstremiDocColumn), Me.dt760_127.EstremiDocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.EstremiDocColumn), Value, Me.dt760_127.EstremiDocColumn.ColumnName)
            End Set
        End Property

        Public Property CodComDest() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.CodComDestColumn), Me.dt760_127.CodComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.CodComDestColumn), Value, Me.dt760_127.CodComDestColumn.ColumnName)
            End Set
        End Property

        Public Property ComDest() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.ComDestColumn), Me.dt760_127.ComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.ComDestColumn), Value, Me.dt760_127.ComDestColumn.ColumnName)
            End Set
        End Property

        Public Property ProDest() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.ProDestColumn), Me.dt760_127.ProDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.ProDestColumn), Value, Me.dt760_127.ProDestColumn.ColumnName)
            End Set
        End Property

        Public Property CapDest() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.CapDestColumn), Me.dt760_127.CapDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.CapDestColumn), Value, Me.dt760_127.CapDestColumn.ColumnName)
            End Set
        End Property

        Public Property IndDest() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.IndDestColumn), Me.dt760_127.IndDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.IndDestColumn), Value, Me.dt760_127.IndDestColumn.ColumnName)
            End Set
        End Property

        Public Property Tipo() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_127.TipoColumn), Me.dt760_127.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Only 0, 1 and 2 pass this substring test. Any other value shows a message box
                ' and returns without writing, so the field keeps bridator previous value.
                If ("0|1|2".Contains(Value.ToString)) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_127", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt760_127.TipoColumn), Value, Me.dt760_127.TipoColumn.ColumnName)
            End Set
        End Property

        Public Property RimbAll() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.RimbAllColumn), Me.dt760_127.RimbAllColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.RimbAllColumn), Value, Me.dt760_127.RimbAllColumn.ColumnName)
            End Set
        End Property

        Public Property RimbVitto() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.RimbVittoColumn), Me.dt760_127.RimbVittoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.RimbVittoColumn), Value, Me.dt760_127.RimbVittoColumn.ColumnName)
            End Set
        End Property

        Public Property ContB9CE() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.ContB9CEColumn), Me.dt760_127.ContB9CEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.ContB9CEColumn), Value, Me.dt760_127.ContB9CEColumn.ColumnName)
            End Set
        End Property

        Public Property ContDivB9CE() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.ContDivB9CEColumn), Me.dt760_127.ContDivB9CEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.ContDivB9CEColumn), Value, Me.dt760_127.ContDivB9CEColumn.ColumnName)
            End Set
        End Property

        Public Property NumGGIta() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_127.NumGGItaColumn), Me.dt760_127.NumGGItaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(Me(Me.dt760_127.NumGGItaColumn), Value, Me.dt760_127.NumGGItaColumn.ColumnName)
            End Set
        End Property

        Public Property NumGGEst() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_127.NumGGEstColumn), Me.dt760_127.NumGGEstColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(Me(Me.dt760_127.NumGGEstColumn), Value, Me.dt760_127.NumGGEstColumn.ColumnName)
            End Set
        End Property

        Public Property SpeTrasCorr() As Int64
            Get
                ' Same pattern as Costotrasf: False here, and the caller's choice in the read-only
                ' overload.
                Return MyBase.GetFieldlong(Me(Me.dt760_127.SpeTrasCorrColumn), Me.dt760_127.SpeTrasCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_127.SpeTrasCorrColumn), Value, Me.dt760_127.SpeTrasCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeTrasCorr(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_127.SpeTrasCorrColumn), Me.dt760_127.SpeTrasCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCostiTras() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_127.TotCostiTrasColumn), Me.dt760_127.TotCostiTrasColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_127.TotCostiTrasColumn), Value, Me.dt760_127.TotCostiTrasColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCostiTras(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_127.TotCostiTrasColumn), Me.dt760_127.TotCostiTrasColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DedTrasferte() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_127.DedTrasferteColumn), Me.dt760_127.DedTrasferteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_127.DedTrasferteColumn), Value, Me.dt760_127.DedTrasferteColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedTrasferte(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_127.DedTrasferteColumn), Me.dt760_127.DedTrasferteColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fifth key column. Changing it on a row already in the table re-checks
        ''' the key and throws ConstraintException on a clash while constraints are enforced.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_127.Sys_NumArcColumn), Me.dt760_127.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_127.Sys_NumArcColumn), Value, Me.dt760_127.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_127.Sys_IdentityColumn), Me.dt760_127.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' Writing here replaces the generated auto-increment value. Sys_Identity is in no
                ' constraint, so a duplicate value is not rejected.
                MyBase.SetField(Me(Me.dt760_127.Sys_IdentityColumn), Value, Me.dt760_127.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, because the column disallows DBNull and has no
        ''' generated value.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_127.Sys_NumDicColumn), Me.dt760_127.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(Me.dt760_127.Sys_NumDicColumn), Value, Me.dt760_127.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
