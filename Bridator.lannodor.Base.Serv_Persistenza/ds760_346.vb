' Defines a DataSet with one table, 760_346, plus a table class and a row class whose properties
' read and write each column through helper methods of the framework base classes. A new set gets
' its table and columns from InitClass. A deserialized set rebuilds them from the XML schema in
' the serialization data and merges that schema in, and InitVars must then run so the cached table
' and column fields point at the merged objects. Clone follows the same rule: after the base copy,
' InitVars rebinds the fields. Rows reach their cells through the table's column properties, so
' any path that leaves those fields Nothing makes row access fail.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Marked Serializable so the set can be rebuilt by the protected serialization constructor below.
''' DebuggerStepThrough makes the debugger step over all members of the set and its nested classes.
''' </summary>
<Serializable(), _
    System.Diagnostics.DebuggerStepThrough()> Public Class ds760_346
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Builds a fresh set whose single table already has every column and the seven-column key, all
    ''' defined by InitClass.
    ''' </summary>
    Public Sub New()

        MyBase.New()
        Me.InitClass()

    End Sub
    ''' <summary>
    ''' Rebuilds the set from serialization data. The XmlSchema entry, read as a string, chooses the
    ''' path: when present, the structure comes from that schema; otherwise InitClass builds the
    ''' default structure.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                        ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws a SerializationException when the entry is missing
        ' altogether, so that case never reaches the Else branch.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()

            ' The schema is parsed into a scratch DataSet only to read structure; this DataSet is
            ' the source for the Merge below and is not kept.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is added only when the schema holds a table with exactly this name.
            ' Otherwise the set gets no typed table, and InitVars later leaves the cached field
            ' Nothing.
            If Not (ds.Tables("760_346") Is Nothing) Then
                ' This constructor takes only the table name. Bridator columns come from the Merge
                ' below, so the column fields stay Nothing until InitVars runs after the merge.
                Tables.Add(New _760_346DataTable(ds.Tables("760_346")))

            End If

            ' Name and constraint enforcement are taken from the schema rather than from
            ' InitClass, so a schema with enforcement switched off gives a set that does not
            ' enforce the key either.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, the merge matches tables by
            ' name. It adds the schema's columns and constraints to the typed table, and it adds
            ' any other schema tables as plain DataTable objects.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds the typed fields to the merged table and bridator columns. If this is skipped,
            ' the _760_346 property and every row accessor see Nothing.
            Me.InitVars()
        Else
            ' No schema was carried, so the default table and columns are built exactly as for a
            ' new set.
            Me.InitClass()
        End If

        ' Runs on both paths, after the structure exists, and passes the remaining serialization
        ' data to the base class method.
        Me.GetSerializationData(info, context)

    End Sub
    ''' <summary>
    ''' Looks up the table named 760_346, caches it, and then has it rebind its own column fields.
    ''' When no table has that name, the field becomes Nothing and the column step is skipped. A
    ''' table of that name that is not a _760_346DataTable makes the CType throw
    ''' InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()

        Me.dt760_346 = CType(Me.Tables("760_346"), _760_346DataTable)
        If Not (dt760_346 Is Nothing) Then
            dt760_346.InitVars()

        End If


    End Sub
    ''' <summary>
    ''' Builds the default structure for a new set: the set name, constraint enforcement switched
    ''' on, and one table whose own constructor defines all columns and the key.
    ''' </summary>
    Private Sub InitClass()

        DataSetName = "ds760_346"
        EnforceConstraints = True


        ' The field is set before the table is added so the _760_346 property works at once.
        ' InitVars is not needed here because the table constructor has already filled its column
        ' fields.
        Me.dt760_346 = New _760_346DataTable()
        Tables.Add(Me.dt760_346)


    End Sub

    ''' <summary>
    ''' Reports that the Tables property needs no separate persisting. The table is recreated by
    ''' InitClass or by the serialization constructor from the XmlSchema entry, so the set's
    ''' structure never depends on it.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean


        Return False


    End Function


    ''' <summary>
    ''' Relations are excluded for the same reason. This set defines no relations of bridator own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean


        Return False


    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a base type does not
    ''' match. Example: GetType(_760_346DataTable) returns the typed table, while
    ''' GetType(DataTableBase) returns Nothing even though the typed table derives from it. With no
    ''' match, including an empty Tables collection, the result is Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        For Each tabella As DataTable In Me.Tables
            If Object.Equals(tabella.GetType, objtype) Then
                ' A matching table that does not derive from DataTableBase would make this cast
                ' throw InvalidCastException. The typed table added by InitClass does derive from
                ' it.
                Return CType(tabella, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next


        Return Nothing

    End Function


    ''' <summary>
    ''' Cached typed table, set by InitClass or InitVars. It is Nothing when the set holds no table
    ''' named 760_346.
    ''' </summary>
    Private dt760_346 As _760_346DataTable

    ''' <summary>
    ''' Returns the cached field without a lookup, so after the Tables collection changes it is
    ''' current only once InitVars has run again.
    ''' </summary>
    Public ReadOnly Property _760_346() As _760_346DataTable
        Get
            Return Me.dt760_346
        End Get
    End Property

    Public Overrides Function Clone() As DataSet

        ' The base Clone creates a new ds760_346 and copies the schema into it. The clone's
        ' private field must then be pointed at bridator own table, or _760_346 on the clone would not
        ' refer to a table inside the clone.
        Dim ds760_346Cloned As ds760_346 = CType(MyBase.Clone, ds760_346)

        ds760_346Cloned.InitVars()

        Return ds760_346Cloned

    End Function

#Region "Definizione DataTable"
    ''' <summary>
    ''' Typed table for 760_346. Each column is held in a private field and exposed by a read-only
    ''' property. Rows use those properties, so the fields must be set before any row is read or
    ''' written: by InitClass in the parameterless constructor, or by InitVars otherwise. It
    ''' enumerates its rows and finds a row by its seven-column key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_346DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Column caches. Each one holds a DataColumn of this table instance, so after a clone or
        ''' merge it must be refreshed through InitVars before rows use it.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveFiglioCustom As DataColumn
        Private dcChiaveFiglioMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodRegBase As DataColumn
        Private dcQuadro As DataColumn
        Private dcTipoNorma As DataColumn
        Private dcAnno As DataColumn
        Private dcNumero As DataColumn
        Private dcArticolo As DataColumn
        Private dcEstensione As DataColumn
        Private dcComma_Num As DataColumn
        Private dcComma_Est As DataColumn
        Private dcComma_Let As DataColumn
        Private dcCodCar As DataColumn
        Private dcCodAtt As DataColumn
        Private dcSettore As DataColumn
        Private dcTipoSIEG As DataColumn
        Private dcDataIni As DataColumn
        Private dcDataFin As DataColumn
        Private dcCodReg As DataColumn
        Private dcCodCom As DataColumn
        Private dcTipologiaCosti As DataColumn
        Private dcCostiAgev As DataColumn
        Private dcIntAiuto As DataColumn
        Private dcImpAiutoSpet As DataColumn
        Private dcTipoAiuto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Creates the table with its full column set and key, then fills the framework metadata
        ''' held on the base class. The set's InitClass builds its table through this constructor.
        ''' </summary>
        Friend Sub New()

            MyBase.New("760_346")

            InitClass()

            ' These five metadata assignments match those in the other constructor. A change here
            ' needs the same change there, or tables built during deserialization carry different
            ' metadata from new ones.
            MyBase.NomeDatabase = "BNSTUDIO-2023"
            MyBase.YearForDbUnico = "2023"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' The passed table supplies only its name, and it must not be Nothing because TableName is
        ''' read from it. The new table starts with no columns, and InitClass is not run.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)

            MyBase.New(table.TableName)

            MyBase.NomeDatabase = "BNSTUDIO-2023"
            MyBase.YearForDbUnico = "2023"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Looks up every column by name. A name that is missing from the table leaves bridator field
        ''' Nothing, and the row property for that column then fails on use. Call again after any
        ''' Clone or Merge that replaces the columns.
        ''' </summary>
        Friend Sub InitVars()

            ' DataColumnCollection looks names up case-insensitively unless two columns differ
            ' only by case. A name that is not found yields Nothing rather than an exception.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveFiglioCustom = MyBase.Columns("ChiaveFiglioCustom")
            dcChiaveFiglioMov = MyBase.Columns("ChiaveFiglioMov")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCodRegBase = MyBase.Columns("CodRegBase")
            dcQuadro = MyBase.Columns("Quadro")
            dcTipoNorma = MyBase.Columns("TipoNorma")
            dcAnno = MyBase.Columns("Anno")
            dcNumero = MyBase.Columns("Numero")
            dcArticolo = MyBase.Columns("Articolo")
            dcEstensione = MyBase.Columns("Estensione")
            dcComma_Num = MyBase.Columns("Comma_Num")
            dcComma_Est = MyBase.Columns("Comma_Est")
            dcComma_Let = MyBase.Columns("Comma_Let")
            dcCodCar = MyBase.Columns("CodCar")
            dcCodAtt = MyBase.Columns("CodAtt")
            dcSettore = MyBase.Columns("Settore")
            dcTipoSIEG = MyBase.Columns("TipoSIEG")
            dcDataIni = MyBase.Columns("DataIni")
            dcDataFin = MyBase.Columns("DataFin")
            dcCodReg = MyBase.Columns("CodReg")
            dcCodCom = MyBase.Columns("CodCom")
            dcTipologiaCosti = MyBase.Columns("TipologiaCosti")
            dcCostiAgev = MyBase.Columns("CostiAgev")
            dcIntAiuto = MyBase.Columns("IntAiuto")
            dcImpAiutoSpet = MyBase.Columns("ImpAiutoSpet")
            dcTipoAiuto = MyBase.Columns("TipoAiuto")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub
        ''' <summary>
        ''' Defines the columns in schema order with their types and length limits. It then adds the
        ''' unique constraint Uqc760_346 over ChiavePadreDic, ChiavePadreCustom, ChiaveFiglioCustom,
        ''' ChiaveFiglioMov, ChiaveCustom, ChiaveMov and Sys_NumArc, flagged as primary key. That
        ''' makes those seven columns the table's PrimaryKey and non-nullable, which FindByKey
        ''' relies on. While constraints are enforced, no two rows can share all seven values.
        ''' </summary>
        Private Sub InitClass()


            ' Definizione delle colonne
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength limits the text stored in the cell, and storing a longer string raises an
            ' ArgumentException. Example: FLAG accepts "A" but not "AB"; the same rule applies to
            ' every string column with its own limit.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' PK is only a marker in the column's ExtendedProperties and does not restrict values
            ' by itself. The six key columns carry it, while Sys_NumArc is in the key constraint
            ' without it.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveFiglioCustom = New DataColumn("ChiaveFiglioCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveFiglioCustom.MaxLength = 3
            dcChiaveFiglioCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveFiglioCustom)

            dcChiaveFiglioMov = New DataColumn("ChiaveFiglioMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveFiglioMov.MaxLength = 4
            dcChiaveFiglioMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveFiglioMov)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcCodRegBase = New DataColumn("CodRegBase", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodRegBase.MaxLength = 2
            MyBase.Columns.Add(dcCodRegBase)

            ' Int16 columns carry no range on the column itself. The allowed values are checked
            ' only in the row setters, so a write through the plain DataRow indexer bypasses that
            ' check.
            dcQuadro = New DataColumn("Quadro", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuadro)

            dcTipoNorma = New DataColumn("TipoNorma", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoNorma)

            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            MyBase.Columns.Add(dcAnno)

            dcNumero = New DataColumn("Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumero.MaxLength = 5
            MyBase.Columns.Add(dcNumero)

            dcArticolo = New DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcArticolo.MaxLength = 5
            MyBase.Columns.Add(dcArticolo)

            dcEstensione = New DataColumn("Estensione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEstensione)

            dcComma_Num = New DataColumn("Comma_Num", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComma_Num.MaxLength = 5
            MyBase.Columns.Add(dcComma_Num)

            dcComma_Est = New DataColumn("Comma_Est", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcComma_Est)

            dcComma_Let = New DataColumn("Comma_Let", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComma_Let.MaxLength = 5
            MyBase.Columns.Add(dcComma_Let)

            dcCodCar = New DataColumn("CodCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCar.MaxLength = 20
            MyBase.Columns.Add(dcCodCar)

            dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAtt.MaxLength = 6
            MyBase.Columns.Add(dcCodAtt)

            dcSettore = New DataColumn("Settore", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSettore)

            dcTipoSIEG = New DataColumn("TipoSIEG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoSIEG)

            dcDataIni = New DataColumn("DataIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataIni.MaxLength = 8
            MyBase.Columns.Add(dcDataIni)

            dcDataFin = New DataColumn("DataFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataFin.MaxLength = 8
            MyBase.Columns.Add(dcDataFin)

            dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodReg.MaxLength = 2
            MyBase.Columns.Add(dcCodReg)

            dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            MyBase.Columns.Add(dcCodCom)

            dcTipologiaCosti = New DataColumn("TipologiaCosti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipologiaCosti)

            ' CostiAgev and ImpAiutoSpet hold Int64 values and IntAiuto holds Decimal; none of the
            ' three has a length or range limit at column level.
            dcCostiAgev = New DataColumn("CostiAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCostiAgev)

            dcIntAiuto = New DataColumn("IntAiuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIntAiuto)

            dcImpAiutoSpet = New DataColumn("ImpAiutoSpet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpAiutoSpet)

            dcTipoAiuto = New DataColumn("TipoAiuto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoAiuto)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Each row created by NewRow gets the next value: the first row gets 1, then 2, then
            ' 3. The number is taken when the row is created, so a new row that is never added
            ' still uses up its value.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_NumDic is non-nullable and has no default or autoincrement, so it must be set on
            ' every new row before it is added while constraints are enforced.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)


            ' Definizione dei constraints

            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_346", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveFiglioCustom, dcChiaveFiglioMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))


        End Sub


        ''' <summary>
        ''' Each accessor returns its cached field without a lookup, so it reflects whatever
        ''' InitClass or InitVars last stored.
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

        Public ReadOnly Property ChiaveFiglioCustomColumn() As DataColumn
            Get
                Return dcChiaveFiglioCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveFiglioMovColumn() As DataColumn
            Get
                Return dcChiaveFiglioMov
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

        Public ReadOnly Property CodRegBaseColumn() As DataColumn
            Get
                Return dcCodRegBase
            End Get
        End Property

        Public ReadOnly Property QuadroColumn() As DataColumn
            Get
                Return dcQuadro
            End Get
        End Property

        Public ReadOnly Property TipoNormaColumn() As DataColumn
            Get
                Return dcTipoNorma
            End Get
        End Property

        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As DataColumn
            Get
                Return dcNumero
            End Get
        End Property

        Public ReadOnly Property ArticoloColumn() As DataColumn
            Get
                Return dcArticolo
            End Get
        End Property

        Public ReadOnly Property EstensioneColumn() As DataColumn
            Get
                Return dcEstensione
            End Get
        End Property

        Public ReadOnly Property Comma_NumColumn() As DataColumn
            Get
                Return dcComma_Num
            End Get
        End Property

        Public ReadOnly Property Comma_EstColumn() As DataColumn
            Get
                Return dcComma_Est
            End Get
        End Property

        Public ReadOnly Property Comma_LetColumn() As DataColumn
            Get
                Return dcComma_Let
            End Get
        End Property

        Public ReadOnly Property CodCarColumn() As DataColumn
            Get
                Return dcCodCar
            End Get
        End Property

        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return dcCodAtt
            End Get
        End Property

        Public ReadOnly Property SettoreColumn() As DataColumn
            Get
                Return dcSettore
            End Get
        End Property

        Public ReadOnly Property TipoSIEGColumn() As DataColumn
            Get
                Return dcTipoSIEG
            End Get
        End Property

        Public ReadOnly Property DataIniColumn() As DataColumn
            Get
                Return dcDataIni
            End Get
        End Property

        Public ReadOnly Property DataFinColumn() As DataColumn
            Get
                Return dcDataFin
            End Get
        End Property

        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return dcCodReg
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return dcCodCom
            End Get
        End Property

        Public ReadOnly Property TipologiaCostiColumn() As DataColumn
            Get
                Return dcTipologiaCosti
            End Get
        End Property

        Public ReadOnly Property CostiAgevColumn() As DataColumn
            Get
                Return dcCostiAgev
            End Get
        End Property

        Public ReadOnly Property IntAiutoColumn() As DataColumn
            Get
                Return dcIntAiuto
            End Get
        End Property

        Public ReadOnly Property ImpAiutoSpetColumn() As DataColumn
            Get
                Return dcImpAiutoSpet
            End Get
        End Property

        Public ReadOnly Property TipoAiutoColumn() As DataColumn
            Get
                Return dcTipoAiuto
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
        ''' Counts every entry in Rows, including rows marked Deleted that stay in the collection
        ''' until their changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get

        End Property

        ''' <summary>
        ''' Zero-based position in Rows; an index outside 0 to Count minus 1 raises the collection's
        ''' exception. The cast holds because NewRowFromBuilder creates every row as a _760_346Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_346Row
            Get

                Return CType(MyBase.Rows(index), _760_346Row)

            End Get

        End Property

        ''' <summary>
        ''' The base Clone copies the schema into a new instance of this class. InitVars then points
        ''' the clone's column fields at the clone's own columns instead of leaving them unset.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim dt760_346Cloned As _760_346DataTable = CType(MyBase.Clone, _760_346DataTable)

            dt760_346Cloned.InitVars()

            Return dt760_346Cloned

        End Function

        ''' <summary>
        ''' The row is created through NewRowFromBuilder, so it is typed and already has its
        ''' Sys_Identity number. It stays detached until Add_760_346Row.
        ''' </summary>
        Public Function New_760_346Row() As _760_346Row

            Return CType(MyBase.NewRow, _760_346Row)

        End Function

        ''' <summary>
        ''' Removes the row from the collection entirely instead of marking it Deleted, so no
        ''' deleted row remains for a later update to act on.
        ''' </summary>
        Public Sub Remove_760_346Row(ByVal row As _760_346Row)

            MyBase.Rows.Remove(row)

        End Sub


        ''' <summary>
        ''' Constraints are checked here. A row whose seven key values match an existing row raises
        ''' ConstraintException, a missing Sys_NumDic raises NoNullAllowedException, and a row
        ''' created by another table raises ArgumentException.
        ''' </summary>
        Public Sub Add_760_346Row(ByVal row As _760_346Row)

            MyBase.Rows.Add(row)

        End Sub

        ''' <summary>
        ''' Enumerates the rows as DataRow objects in collection order; each one can be cast to
        ''' _760_346Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            Return MyBase.Rows.GetEnumerator

        End Function

        ''' <summary>
        ''' Every row the table builds comes through here, whether from NewRow or from loading and
        ''' merging, so all rows are typed and have their cached table set.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _760_346Row(builder)

        End Function

        ''' <summary>
        ''' Gives the element type the table uses when it allocates row arrays, so those arrays hold
        ''' _760_346Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_760_346Row)

        End Function


        ''' <summary>
        ''' The values must follow the key order of Uqc760_346. Example:
        ''' ("A","B","C","D","E","F","001") finds only the row whose ChiavePadreDic is "A" and so
        ''' on, ending with Sys_NumArc "001". With no match, the result is Nothing. String matching
        ''' follows the table's CaseSensitive setting, which is off by default.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveFiglioCustom As String, ByVal ChiaveFiglioMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_346Row

            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveFiglioCustom, ChiaveFiglioMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_346Row)

        End Function
    End Class
#End Region

#Region "Definizione DataRow"
    ''' <summary>
    ''' Row for 760_346. Each property reads or writes its cell through the table's column accessor
    ''' and a base-class helper, passing the column name along. The setters of list-bound Int16
    ''' columns filter the value before writing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_346Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Set once at construction, since a row always belongs to the table that built it. Every
        ''' property goes through it to reach its column.
        ''' </summary>
        Private dt760_346 As _760_346DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)

            MyBase.New(rb)

            Me.dt760_346 = CType(Me.Table, _760_346DataTable)

        End Sub

        Public Property FLAG() As String

            Get
                ' The getter passes the raw cell value and the column name to GetFieldString; how
                ' DBNull and other values turn into the returned string is decided there. The
                ' other getters follow the same pattern with their typed helper.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.FLAGColumn), dt760_346.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' The setter hands the current cell value, the new value and the column name to
                ' SetField, and the same pattern is used for every writable column.
                MyBase.SetField(MyBase.Item(Me.dt760_346.FLAGColumn), value, dt760_346.FLAGColumn.ColumnName)

            End Set

        End Property

        Public Property DatVar() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.DatVarColumn), dt760_346.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.DatVarColumn), value, dt760_346.DatVarColumn.ColumnName)

            End Set

        End Property

        Public Property OraVar() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.OraVarColumn), dt760_346.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.OraVarColumn), value, dt760_346.OraVarColumn.ColumnName)

            End Set

        End Property

        Public Property FlagEdit() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.FlagEditColumn), dt760_346.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.FlagEditColumn), value, dt760_346.FlagEditColumn.ColumnName)

            End Set

        End Property

        Public Property ChiavePadreDic() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.ChiavePadreDicColumn), dt760_346.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.ChiavePadreDicColumn), value, dt760_346.ChiavePadreDicColumn.ColumnName)

            End Set

        End Property

        Public Property ChiavePadreCustom() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.ChiavePadreCustomColumn), dt760_346.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.ChiavePadreCustomColumn), value, dt760_346.ChiavePadreCustomColumn.ColumnName)

            End Set

        End Property

        Public Property ChiaveFiglioCustom() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.ChiaveFiglioCustomColumn), dt760_346.ChiaveFiglioCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.ChiaveFiglioCustomColumn), value, dt760_346.ChiaveFiglioCustomColumn.ColumnName)

            End Set

        End Property

        Public Property ChiaveFiglioMov() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.ChiaveFiglioMovColumn), dt760_346.ChiaveFiglioMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.ChiaveFiglioMovColumn), value, dt760_346.ChiaveFiglioMovColumn.ColumnName)

            End Set

        End Property

        Public Property ChiaveCustom() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.ChiaveCustomColumn), dt760_346.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.ChiaveCustomColumn), value, dt760_346.ChiaveCustomColumn.ColumnName)

            End Set

        End Property

        Public Property ChiaveMov() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.ChiaveMovColumn), dt760_346.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.ChiaveMovColumn), value, dt760_346.ChiaveMovColumn.ColumnName)

            End Set

        End Property

        Public Property CodRegBase() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.CodRegBaseColumn), dt760_346.CodRegBaseColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.CodRegBaseColumn), value, dt760_346.CodRegBaseColumn.ColumnName)

            End Set

        End Property

        Public Property Quadro() As Int16

            Get
                ' The raw cell goes to GetFieldShort. The value read back is whatever was stored,
                ' including values written without passing through the setter's check.
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt760_346.QuadroColumn), dt760_346.QuadroColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)

                ' Only 0 to 3 are stored. Any other value is not written. A message box is shown,
                ' no exception reaches the caller, and the field keeps bridator previous value. Callers
                ' that need to know the set took effect must read the value back.
                If "0|1|2|3".Contains(value.ToString) Then
                    MyBase.SetField(MyBase.Item(Me.dt760_346.QuadroColumn), value, dt760_346.QuadroColumn.ColumnName)
                Else
                    ' MsgBox is modal, so the setter returns only after the box is closed, and
                    ' then with the field unchanged.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 760_346", value.ToString))
                End If

            End Set

        End Property

        Public Property TipoNorma() As Int16

            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt760_346.TipoNormaColumn), dt760_346.TipoNormaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)

                ' The check searches the value's decimal text inside the list text. A value that
                ' is only digits can match only digits within a single entry, and here every such
                ' run is itself an entry, so the check accepts just 0 to 5. Example: 3 gives "3",
                ' which is found; 12 and -1 give "12" and "-1", which are not found and bring up
                ' the message.
                If "0|1|2|3|4|5".Contains(value.ToString) Then
                    MyBase.SetField(MyBase.Item(Me.dt760_346.TipoNormaColumn), value, dt760_346.TipoNormaColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 760_346", value.ToString))
                End If

            End Set

        End Property

        Public Property Anno() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.AnnoColumn), dt760_346.AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.AnnoColumn), value, dt760_346.AnnoColumn.ColumnName)

            End Set

        End Property

        Public Property Numero() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.NumeroColumn), dt760_346.NumeroColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.NumeroColumn), value, dt760_346.NumeroColumn.ColumnName)

            End Set

        End Property

        Public Property Articolo() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.ArticoloColumn), dt760_346.ArticoloColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.ArticoloColumn), value, dt760_346.ArticoloColumn.ColumnName)

            End Set

        End Property

        Public Property Estensione() As Int16

            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt760_346.EstensioneColumn), dt760_346.EstensioneColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)

                ' Accepts 0 to 31. Example: 31 is stored, while 32 gives "32", which does not
                ' occur in the list, so the message is shown and the old value stays.
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(value.ToString) Then
                    MyBase.SetField(MyBase.Item(Me.dt760_346.EstensioneColumn), value, dt760_346.EstensioneColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 760_346", value.ToString))
                End If

            End Set

        End Property

        Public Property Comma_Num() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.Comma_NumColumn), dt760_346.Comma_NumColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.Comma_NumColumn), value, dt760_346.Comma_NumColumn.ColumnName)

            End Set

        End Property

        Public Property Comma_Est() As Int16

            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt760_346.Comma_EstColumn), dt760_346.Comma_EstColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)

                ' Uses the same 0 to 31 list and the same behavior as Estensione.
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(value.ToString) Then
                    MyBase.SetField(MyBase.Item(Me.dt760_346.Comma_EstColumn), value, dt760_346.Comma_EstColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 760_346", value.ToString))
                End If

            End Set

        End Property

        Public Property Comma_Let() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.Comma_LetColumn), dt760_346.Comma_LetColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.Comma_LetColumn), value, dt760_346.Comma_LetColumn.ColumnName)

            End Set

        End Property

        Public Property CodCar() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.CodCarColumn), dt760_346.CodCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.CodCarColumn), value, dt760_346.CodCarColumn.ColumnName)

            End Set

        End Property

        Public Property CodAtt() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.CodAttColumn), dt760_346.CodAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.CodAttColumn), value, dt760_346.CodAttColumn.ColumnName)

            End Set

        End Property

        Public Property Settore() As Int16

            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt760_346.SettoreColumn), dt760_346.SettoreColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)

                ' Accepts 0 to 5. Example: 6 is rejected with a message and the stored value is
                ' kept.
                If "0|1|2|3|4|5".Contains(value.ToString) Then
                    MyBase.SetField(MyBase.Item(Me.dt760_346.SettoreColumn), value, dt760_346.SettoreColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 760_346", value.ToString))
                End If

            End Set

        End Property

        Public Property TipoSIEG() As Int16

            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt760_346.TipoSIEGColumn), dt760_346.TipoSIEGColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)

                ' Accepts 0 to 13. Example: 14 gives "14", which is not in the text, so it is
                ' rejected.
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(value.ToString) Then
                    MyBase.SetField(MyBase.Item(Me.dt760_346.TipoSIEGColumn), value, dt760_346.TipoSIEGColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 760_346", value.ToString))
                End If

            End Set

        End Property

        Public Property DataIni() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.DataIniColumn), dt760_346.DataIniColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.DataIniColumn), value, dt760_346.DataIniColumn.ColumnName)

            End Set

        End Property

        Public Property DataFin() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.DataFinColumn), dt760_346.DataFinColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.DataFinColumn), value, dt760_346.DataFinColumn.ColumnName)

            End Set

        End Property

        Public Property CodReg() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.CodRegColumn), dt760_346.CodRegColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.CodRegColumn), value, dt760_346.CodRegColumn.ColumnName)

            End Set

        End Property

        Public Property CodCom() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.CodComColumn), dt760_346.CodComColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                MyBase.SetField(MyBase.Item(Me.dt760_346.CodComColumn), value, dt760_346.CodComColumn.ColumnName)

            End Set

        End Property

        Public Property TipologiaCosti() As Int16

            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt760_346.TipologiaCostiColumn), dt760_346.TipologiaCostiColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)

                ' Accepts 0 to 20 and 31, with nothing in between. Example: 25 gives "25", which
                ' does not occur in the list and is rejected; 31 is stored.
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains(value.ToString) Then
                    MyBase.SetField(MyBase.Item(Me.dt760_346.TipologiaCostiColumn), value, dt760_346.TipologiaCostiColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 760_346", value.ToString))
                End If

            End Set

        End Property

        Public Property CostiAgev() As Int64

            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt760_346.CostiAgevColumn), dt760_346.CostiAgevColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)

                MyBase.SetField(MyBase.Item(Me.dt760_346.CostiAgevColumn), value, dt760_346.CostiAgevColumn.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' Same cell as CostiAgev, read with the bolNegative flag forwarded to GetFieldlong; what
        ''' the flag changes is decided by that helper.
        ''' </summary>
        Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt760_346.CostiAgevColumn), dt760_346.CostiAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntAiuto() As Decimal

            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt760_346.IntAiutoColumn), dt760_346.IntAiutoColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)

                MyBase.SetField(MyBase.Item(Me.dt760_346.IntAiutoColumn), value, dt760_346.IntAiutoColumn.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' Same cell as IntAiuto, read with the bolNegative flag forwarded to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt760_346.IntAiutoColumn), dt760_346.IntAiutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpAiutoSpet() As Int64

            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt760_346.ImpAiutoSpetColumn), dt760_346.ImpAiutoSpetColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)

                MyBase.SetField(MyBase.Item(Me.dt760_346.ImpAiutoSpetColumn), value, dt760_346.ImpAiutoSpetColumn.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' Same cell as ImpAiutoSpet, read with the bolNegative flag forwarded to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt760_346.ImpAiutoSpetColumn), dt760_346.ImpAiutoSpetColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TipoAiuto() As Int16

            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt760_346.TipoAiutoColumn), dt760_346.TipoAiutoColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)

                ' Accepts 0 to 5 in the same way as TipoNorma. Any other value shows the message
                ' and is not stored.
                If "0|1|2|3|4|5".Contains(value.ToString) Then
                    MyBase.SetField(MyBase.Item(Me.dt760_346.TipoAiutoColumn), value, dt760_346.TipoAiutoColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoAiuto della tabella 760_346", value.ToString))
                End If

            End Set

        End Property

        Public Property Sys_NumArc() As String

            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt760_346.Sys_NumArcColumn), dt760_346.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)

                ' Changing this on a row already in the table changes bridator key. A clash with
                ' another row fails under the unique constraint.
                MyBase.SetField(MyBase.Item(Me.dt760_346.Sys_NumArcColumn), value, dt760_346.Sys_NumArcColumn.ColumnName)

            End Set

        End Property

        Public Property Sys_Identity() As Int32

            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt760_346.Sys_IdentityColumn), dt760_346.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)

                ' The column is not read-only, so a value written here replaces the number
                ' assigned by autoincrement when the row was created.
                MyBase.SetField(MyBase.Item(Me.dt760_346.Sys_IdentityColumn), value, dt760_346.Sys_IdentityColumn.ColumnName)

            End Set

        End Property

        Public Property Sys_NumDic() As Int32

            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt760_346.Sys_NumDicColumn), dt760_346.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)

                ' The column has no default, so this setter, or a direct write to the cell, is how
                ' a new row gets its required value before it is added.
                MyBase.SetField(MyBase.Item(Me.dt760_346.Sys_NumDicColumn), value, dt760_346.Sys_NumDicColumn.ColumnName)

            End Set

        End Property


    End Class

#End Region

End Class
