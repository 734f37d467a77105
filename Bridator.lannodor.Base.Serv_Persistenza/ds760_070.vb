' Defines a typed DataSet with one table, 760_070, whose typed table class builds 42 columns keyed
' by ChiavePadre, and a typed row class that exposes each column as a String, Short or Integer
' property. A new dataset builds the table through InitClass. A deserialized one rebuilds the
' table from the stored XmlSchema entry and a schema merge, and InitVars then copies the resulting
' column references into the cached fields. Rows reach their cells through those cached DataColumn
' fields, so any path that creates columns without the table's InitClass must run InitVars before
' a typed property is used. Several Short setters accept only listed values and show a message box
' for any other value.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.IO
Imports System.Xml
Imports System.Collections
Imports System.ComponentModel
Imports System.Runtime.Serialization

''' <summary>
''' The class is marked serializable, and the protected constructor below is the one the formatter
''' calls to restore an instance. DebuggerStepThrough makes the debugger step over these members
''' instead of into them.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_070
    Inherits DataSetBase

    ''' <summary>
    ''' Builds an empty dataset that holds one empty 760_070 table with all its columns and the
    ''' ChiavePadre key already in place, so the typed properties work at once without a call to
    ''' InitVars.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor, run by the runtime when a saved instance is restored. It
    ''' rebuilds the structure from the schema string before GetSerializationData loads the rows,
    ''' because rows cannot be placed into a table whose columns do not exist yet.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        ' GetValue throws when the XmlSchema entry is absent, so control never reaches the Else
        ' branch for a missing entry. That branch runs only when the entry was stored as Nothing,
        ' and it then falls back to the default structure.
        Dim xmlSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not xmlSchema Is Nothing Then
            '' Given a schema, we can deserialize the contents
            '' of the typed Dataset.
            Dim ds As DataSet = New DataSet()
            ' Reading only the schema gives a dataset with tables and columns but no rows. Its
            ' table supplies the name and the columns for the merge below.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(xmlSchema)))
            ' The typed table built here copies only the table name. If the schema has no table
            ' named 760_070, nothing is added, and InitVars later leaves the cached table field
            ' Nothing, so the _760_070 property returns Nothing.
            If Not ds.Tables("760_070") Is Nothing Then Tables.Add(New _760_070DataTable(ds.Tables("760_070")))

            ' The name and the constraint setting are copied from the stored schema so that the
            ' restored dataset matches the saved one, rather than taking the defaults that
            ' InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create the columns described by the
            ' schema in the table added above, which was built from bridator name alone. InitVars
            ' has to come after this step, because before the merge the columns do not exist
            ' and every lookup by name would leave bridator field Nothing.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            ' The fallback builds the same structure as the public constructor, so the typed table
            ' and its cached columns are ready before the serialization data is read.
            InitClass()
        End If

        ' This call runs on both branches, after the table and bridator column fields are in place.
        Me.GetSerializationData(info, context)

    End Sub
    ''' <summary>
    ''' Repoints the cached table field at whichever table named 760_070 is currently in Tables.
    ''' CType throws if a table with that name exists but is not a _760_070DataTable. When no such
    ''' table exists, the field becomes Nothing and the table-level InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()

        dt760_070 = CType(Tables("760_070"), _760_070DataTable)

        If (Not (dt760_070) Is Nothing) Then
            dt760_070.InitVars()
        End If
    End Sub
    ''' <summary>
    ''' Used only when the structure is built from scratch. EnforceConstraints is True, so the
    ''' unique key on ChiavePadre is checked as each row is added, not deferred.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_070"

        Me.EnforceConstraints = True
        dt760_070 = New _760_070DataTable()
        Tables.Add(dt760_070)

    End Sub
#Region "ShouldSerialize"
    ''' <summary>
    ''' Returning False tells the component-model serializer to skip the Tables property. The tables
    ''' are rebuilt by InitClass or from the schema instead, so emitting them as well would create
    ''' them twice.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Relations are skipped for the same reason. This dataset defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region
    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when there is
    ''' none. The test uses Is on the Type objects, so a subclass of the requested type does not
    ''' match. For example, GetTabellaByType(GetType(_760_070DataTable)) returns the 760_070 table,
    ''' while GetType(DataTable) returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        ' The loop variable is typed as the general DataTable, so tables of any type in the
        ' collection can be enumerated and compared.
        For Each dt In Me.Tables
            If dt.GetType Is objtype Then
                ' The match is handed back through the DataTableBase return type. This works for
                ' the 760_070 table, whose class derives from DataTableBase.
                Return dt
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Set by InitClass or InitVars and never updated when Tables changes afterwards. A table
    ''' removed or replaced later leaves this field pointing at the old instance until InitVars runs
    ''' again.
    ''' </summary>
    Private dt760_070 As _760_070DataTable

    ''' <summary>
    ''' Gives typed access to the single table without a lookup by name. It can return Nothing after
    ''' a deserialization whose schema lacked a 760_070 table.
    ''' </summary>
    Public ReadOnly Property _760_070() As _760_070DataTable
        Get
            Return dt760_070
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim t As ds760_070
        ' MyBase.Clone builds a new instance and replaces bridator tables with copies. InitVars
        ' then re-reads the cached field from the copy, so _760_070 on the clone returns the
        ' clone's own table.
        t = CType(MyBase.Clone(), ds760_070)
        t.InitVars()
        Return t
    End Function
#Region "DataTables"
    ''' <summary>
    ''' Typed table for 760_070. Bridator columns are created in InitClass or taken from a merged
    ''' schema, then cached in the dc fields that the row properties read.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_070DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each field holds one column of this table instance and stays Nothing until InitClass or
        ''' InitVars assigns it. A table built by the constructor that takes another table starts
        ''' with every field Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcNoChiusa As DataColumn
        Private dcVisErrori As DataColumn
        Private dcGestAnagra As DataColumn
        Private dcGestImmobili As DataColumn
        Private dcSceltaAccesso As DataColumn
        Private dcGestF24 As DataColumn
        Private dcGestNote As DataColumn
        Private dcKEYCAF As DataColumn
        Private dcTrasfAuto As DataColumn
        Private dcCollegaConta As DataColumn
        Private dcRapprAmm As DataColumn
        Private dcCheckConversione As DataColumn
        Private dcFiller01 As DataColumn
        Private dcTrasfAutoF24 As DataColumn
        Private dcNomeFileSaldo As DataColumn
        Private dcDescrizioneSaldo As DataColumn
        Private dcNomeFileAcc As DataColumn
        Private dcDescrizioneAcc As DataColumn
        Private dcNomeFileCirc As DataColumn
        Private dcDescrizioneCirc As DataColumn
        Private dcVerificaComp As DataColumn
        Private dcCollega740 As DataColumn
        Private dcNomeFileVers As DataColumn
        Private dcDescrizioneVers As DataColumn
        Private dcNascondiAtt As DataColumn
        Private dcFileLavSimula As DataColumn
        Private dcRipDatiTrasfSoc As DataColumn
        Private dcModCompInt As DataColumn
        Private dcCreRXF24 As DataColumn
        Private dcF24SoloVers As DataColumn
        Private dcFiltroMessaggi As DataColumn
        Private dcModUtiCreRX As DataColumn
        Private dcPrefissoTok As DataColumn
        Private dcDataTerminePres As DataColumn
        Private dcFileLavRidAccPrev As DataColumn
        Private dcPercorsoCSVZoom As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Constructor for a new, empty table. InitClass runs first, so the columns and the key
        ''' exist before the base-class settings below are applied.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_070")
            InitClass()

            ' These five base-class settings are repeated exactly in the other constructor, so a
            ' table rebuilt from a schema carries the same values as a new one. A change here has
            ' to be made in both places.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name from the given table. It creates no columns, lengths, auto-increment
        ''' settings or unique constraint, because InitClass is not called. In the dataset's
        ''' deserialization path, the merge that follows supplies the columns, and InitVars then
        ''' fills the cached fields.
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
        ''' Each field is found by column name. A name missing from the table leaves bridator field
        ''' Nothing, and the typed property that uses it then throws when called. Every path
        ''' that builds columns without InitClass needs this step, namely the deserialization
        ''' constructor and both Clone overrides.
        ''' </summary>
        Friend Sub InitVars()

            ' Each name here must match the one used in InitClass, or the cached field for that
            ' column stays Nothing and the matching Column property returns Nothing.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcNoChiusa = Columns("NoChiusa")
            dcVisErrori = Columns("VisErrori")
            dcGestAnagra = Columns("GestAnagra")
            dcGestImmobili = Columns("GestImmobili")
            dcSceltaAccesso = Columns("SceltaAccesso")
            dcGestF24 = Columns("GestF24")
            dcGestNote = Columns("GestNote")
            dcKEYCAF = Columns("KEYCAF")
            dcTrasfAuto = Columns("TrasfAuto")
            dcCollegaConta = Columns("CollegaConta")
            dcRapprAmm = Columns("RapprAmm")
            dcCheckConversione = Columns("CheckConversione")
            dcFiller01 = Columns("Filler01")
            dcTrasfAutoF24 = Columns("TrasfAutoF24")
            dcNomeFileSaldo = Columns("NomeFileSaldo")
            dcDescrizioneSaldo = Columns("DescrizioneSaldo")
            dcNomeFileAcc = Columns("NomeFileAcc")
            dcDescrizioneAcc = Columns("DescrizioneAcc")
            dcNomeFileCirc = Columns("NomeFileCirc")
            dcDescrizioneCirc = Columns("DescrizioneCirc")
            dcVerificaComp = Columns("VerificaComp")
            dcCollega740 = Columns("Collega740")
            dcNomeFileVers = Columns("NomeFileVers")
            dcDescrizioneVers = Columns("DescrizioneVers")
            dcNascondiAtt = Columns("NascondiAtt")
            dcFileLavSimula = Columns("FileLavSimula")
            dcRipDatiTrasfSoc = Columns("RipDatiTrasfSoc")
            dcModCompInt = Columns("ModCompInt")
            dcCreRXF24 = Columns("CreRXF24")
            dcF24SoloVers = Columns("F24SoloVers")
            dcFiltroMessaggi = Columns("FiltroMessaggi")
            dcModUtiCreRX = Columns("ModUtiCreRX")
            dcPrefissoTok = Columns("PrefissoTok")
            dcDataTerminePres = Columns("DataTerminePres")
            dcFileLavRidAccPrev = Columns("FileLavRidAccPrev")
            dcPercorsoCSVZoom = Columns("PercorsoCSVZoom")
            dcSys_Identity = Columns("Sys_Identity")
        End Sub

        ''' <summary>
        ''' Builds all 42 columns in a fixed order and then adds the primary key. Every column uses
        ''' MappingType.Element, so each value is written as a child element when the data is saved
        ''' as XML, and none has a default expression.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A FLAG value longer than one character is rejected by the column, whatever path it
            ' arrives by.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar holds at most six characters and OraVar, just below, at most four. These
            ' limits are kept on the column, not in the row properties.
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 3
            ' This extended property is only a marker that travels with the column. ADO.NET does
            ' not use it to build a key; the real key is the constraint added at the end of this
            ' method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            ' Int16 columns carry no length and no range check beyond -32768 to 32767. Any
            ' narrower list of allowed values exists only in some of the row setters.
            dcNoChiusa = New DataColumn("NoChiusa", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNoChiusa)
            dcVisErrori = New DataColumn("VisErrori", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVisErrori)
            dcGestAnagra = New DataColumn("GestAnagra", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcGestAnagra)
            dcGestImmobili = New DataColumn("GestImmobili", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcGestImmobili)
            dcSceltaAccesso = New DataColumn("SceltaAccesso", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSceltaAccesso)
            dcGestF24 = New DataColumn("GestF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcGestF24)
            dcGestNote = New DataColumn("GestNote", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcGestNote)
            ' KEYCAF holds at most three characters.
            dcKEYCAF = New DataColumn("KEYCAF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKEYCAF.MaxLength = 3
            Columns.Add(dcKEYCAF)
            dcTrasfAuto = New DataColumn("TrasfAuto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrasfAuto)
            dcCollegaConta = New DataColumn("CollegaConta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCollegaConta)
            dcRapprAmm = New DataColumn("RapprAmm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRapprAmm)
            dcCheckConversione = New DataColumn("CheckConversione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCheckConversione)
            dcFiller01 = New DataColumn("Filler01", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFiller01)
            dcTrasfAutoF24 = New DataColumn("TrasfAutoF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTrasfAutoF24)
            dcNomeFileSaldo = New DataColumn("NomeFileSaldo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The file-name and description columns that follow each allow 50 characters.
            dcNomeFileSaldo.MaxLength = 50
            Columns.Add(dcNomeFileSaldo)
            dcDescrizioneSaldo = New DataColumn("DescrizioneSaldo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescrizioneSaldo.MaxLength = 50
            Columns.Add(dcDescrizioneSaldo)
            dcNomeFileAcc = New DataColumn("NomeFileAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNomeFileAcc.MaxLength = 50
            Columns.Add(dcNomeFileAcc)
            dcDescrizioneAcc = New DataColumn("DescrizioneAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescrizioneAcc.MaxLength = 50
            Columns.Add(dcDescrizioneAcc)
            dcNomeFileCirc = New DataColumn("NomeFileCirc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNomeFileCirc.MaxLength = 50
            Columns.Add(dcNomeFileCirc)
            dcDescrizioneCirc = New DataColumn("DescrizioneCirc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescrizioneCirc.MaxLength = 50
            Columns.Add(dcDescrizioneCirc)
            dcVerificaComp = New DataColumn("VerificaComp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVerificaComp)
            dcCollega740 = New DataColumn("Collega740", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCollega740)
            dcNomeFileVers = New DataColumn("NomeFileVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNomeFileVers.MaxLength = 50
            Columns.Add(dcNomeFileVers)
            dcDescrizioneVers = New DataColumn("DescrizioneVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescrizioneVers.MaxLength = 50
            Columns.Add(dcDescrizioneVers)
            ' NascondiAtt, like FLAG and FlagEdit, allows a single character, and FileLavSimula
            ' below allows three.
            dcNascondiAtt = New DataColumn("NascondiAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNascondiAtt.MaxLength = 1
            Columns.Add(dcNascondiAtt)
            dcFileLavSimula = New DataColumn("FileLavSimula", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFileLavSimula.MaxLength = 3
            Columns.Add(dcFileLavSimula)
            dcRipDatiTrasfSoc = New DataColumn("RipDatiTrasfSoc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRipDatiTrasfSoc)
            dcModCompInt = New DataColumn("ModCompInt", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcModCompInt)
            dcCreRXF24 = New DataColumn("CreRXF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreRXF24)
            dcF24SoloVers = New DataColumn("F24SoloVers", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF24SoloVers)
            dcFiltroMessaggi = New DataColumn("FiltroMessaggi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFiltroMessaggi)
            dcModUtiCreRX = New DataColumn("ModUtiCreRX", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcModUtiCreRX)
            dcPrefissoTok = New DataColumn("PrefissoTok", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PrefissoTok allows three characters, DataTerminePres below allows eight and
            ' FileLavRidAccPrev allows three.
            dcPrefissoTok.MaxLength = 3
            Columns.Add(dcPrefissoTok)
            dcDataTerminePres = New DataColumn("DataTerminePres", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataTerminePres.MaxLength = 8
            Columns.Add(dcDataTerminePres)
            dcFileLavRidAccPrev = New DataColumn("FileLavRidAccPrev", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFileLavRidAccPrev.MaxLength = 3
            Columns.Add(dcFileLavRidAccPrev)
            dcPercorsoCSVZoom = New DataColumn("PercorsoCSVZoom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PercorsoCSVZoom is the widest column, at 160 characters.
            dcPercorsoCSVZoom.MaxLength = 160
            Columns.Add(dcPercorsoCSVZoom)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' The column cannot hold DBNull. That never blocks adding a row, because
            ' auto-increment fills the value when the row is created.
            dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1, three rows created in turn from a new table receive 1, 2 and
            ' 3. A value is taken when the row is created, even if that row is never added.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' The constraint must be added after ChiavePadre is in Columns. Passing True makes
            ' ChiavePadre the table's PrimaryKey, which also forbids DBNull in it and is what
            ' Rows.Find in FindByKey needs. With EnforceConstraints on, adding a second row with
            ' an existing key such as "A01" throws a ConstraintException.
            Constraints.Add(New UniqueConstraint("Uqc760_070", New DataColumn() {dcChiavePadre}, True))
        End Sub

        ''' <summary>
        ''' This property and each Column property after it return the cached field without a
        ''' lookup. Before InitClass or InitVars has run on this instance, they return Nothing.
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
        Public ReadOnly Property NoChiusaColumn() As DataColumn
            Get
                Return dcNoChiusa
            End Get
        End Property
        Public ReadOnly Property VisErroriColumn() As DataColumn
            Get
                Return dcVisErrori
            End Get
        End Property
        Public ReadOnly Property GestAnagraColumn() As DataColumn
            Get
                Return dcGestAnagra
            End Get
        End Property
        Public ReadOnly Property GestImmobiliColumn() As DataColumn
            Get
                Return dcGestImmobili
            End Get
        End Property
        Public ReadOnly Property SceltaAccessoColumn() As DataColumn
            Get
                Return dcSceltaAccesso
            End Get
        End Property
        Public ReadOnly Property GestF24Column() As DataColumn
            Get
                Return dcGestF24
            End Get
        End Property
        Public ReadOnly Property GestNoteColumn() As DataColumn
            Get
                Return dcGestNote
            End Get
        End Property
        Public ReadOnly Property KEYCAFColumn() As DataColumn
            Get
                Return dcKEYCAF
            End Get
        End Property
        Public ReadOnly Property TrasfAutoColumn() As DataColumn
            Get
                Return dcTrasfAuto
            End Get
        End Property
        Public ReadOnly Property CollegaContaColumn() As DataColumn
            Get
                Return dcCollegaConta
            End Get
        End Property
        Public ReadOnly Property RapprAmmColumn() As DataColumn
            Get
                Return dcRapprAmm
            End Get
        End Property
        Public ReadOnly Property CheckConversioneColumn() As DataColumn
            Get
                Return dcCheckConversione
            End Get
        End Property
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return dcFiller01
            End Get
        End Property
        Public ReadOnly Property TrasfAutoF24Column() As DataColumn
            Get
                Return dcTrasfAutoF24
            End Get
        End Property
        Public ReadOnly Property NomeFileSaldoColumn() As DataColumn
            Get
                Return dcNomeFileSaldo
            End Get
        End Property
        Public ReadOnly Property DescrizioneSaldoColumn() As DataColumn
            Get
                Return dcDescrizioneSaldo
            End Get
        End Property
        Public ReadOnly Property NomeFileAccColumn() As DataColumn
            Get
                Return dcNomeFileAcc
            End Get
        End Property
        Public ReadOnly Property DescrizioneAccColumn() As DataColumn
            Get
                Return dcDescrizioneAcc
            End Get
        End Property
        Public ReadOnly Property NomeFileCircColumn() As DataColumn
            Get
                Return dcNomeFileCirc
            End Get
        End Property
        Public ReadOnly Property DescrizioneCircColumn() As DataColumn
            Get
                Return dcDescrizioneCirc
            End Get
        End Property
        Public ReadOnly Property VerificaCompColumn() As DataColumn
            Get
                Return dcVerificaComp
            End Get
        End Property
        Public ReadOnly Property Collega740Column() As DataColumn
            Get
                Return dcCollega740
            End Get
        End Property
        Public ReadOnly Property NomeFileVersColumn() As DataColumn
            Get
                Return dcNomeFileVers
            End Get
        End Property
        Public ReadOnly Property DescrizioneVersColumn() As DataColumn
            Get
                Return dcDescrizioneVers
            End Get
        End Property
        Public ReadOnly Property NascondiAttColumn() As DataColumn
            Get
                Return dcNascondiAtt
            End Get
        End Property
        Public ReadOnly Property FileLavSimulaColumn() As DataColumn
            Get
                Return dcFileLavSimula
            End Get
        End Property
        Public ReadOnly Property RipDatiTrasfSocColumn() As DataColumn
            Get
                Return dcRipDatiTrasfSoc
            End Get
        End Property
        Public ReadOnly Property ModCompIntColumn() As DataColumn
            Get
                Return dcModCompInt
            End Get
        End Property
        Public ReadOnly Property CreRXF24Column() As DataColumn
            Get
                Return dcCreRXF24
            End Get
        End Property
        Public ReadOnly Property F24SoloVersColumn() As DataColumn
            Get
                Return dcF24SoloVers
            End Get
        End Property
        Public ReadOnly Property FiltroMessaggiColumn() As DataColumn
            Get
                Return dcFiltroMessaggi
            End Get
        End Property
        Public ReadOnly Property ModUtiCreRXColumn() As DataColumn
            Get
                Return dcModUtiCreRX
            End Get
        End Property
        Public ReadOnly Property PrefissoTokColumn() As DataColumn
            Get
                Return dcPrefissoTok
            End Get
        End Property
        Public ReadOnly Property DataTerminePresColumn() As DataColumn
            Get
                Return dcDataTerminePres
            End Get
        End Property
        Public ReadOnly Property FileLavRidAccPrevColumn() As DataColumn
            Get
                Return dcFileLavRidAccPrev
            End Get
        End Property
        Public ReadOnly Property PercorsoCSVZoomColumn() As DataColumn
            Get
                Return dcPercorsoCSVZoom
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Reads Rows.Count, which includes rows marked Deleted until their changes are accepted.
        ''' It can therefore be larger than the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows from zero and casts the row to the typed class. The cast holds because
        ''' NewRowFromBuilder makes every row of this table a _760_070Row. An index outside zero to
        ''' Count minus one throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_070Row
            Get
                Return CType(Rows(index), _760_070Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies the structure without rows. InitVars then repoints the clone's
        ''' fields at its own columns; without it, rows of the clone would index cells with another
        ''' table's columns, which throws.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim t As _760_070DataTable
            t = CType(MyBase.Clone(), _760_070DataTable)
            t.InitVars()
            Return t
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast cannot fail. The row starts detached
        ''' and already holds its Sys_Identity value, and it enters the table only through
        ''' Add_760_070Row.
        ''' </summary>
        Public Function New_760_070Row() As _760_070Row
            Return CType(Me.NewRow(), _760_070Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted. A later update
        ''' therefore has no pending deletion to send for it.
        ''' </summary>
        Public Sub Remove_760_070Row(ByVal row As _760_070Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The key check runs here. A ChiavePadre that is DBNull or already present in the table
        ''' makes the add throw, and the row is not added.
        ''' </summary>
        Public Sub Add_760_070Row(ByVal row As _760_070Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table directly. Items come out typed as Object but are
        ''' _760_070Row instances, including any rows marked Deleted.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' ADO.NET calls this whenever it creates a row for this table, so every row, including
        ''' those loaded by Merge or from XML, is a _760_070Row.
        ''' </summary>
        Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_070Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to ADO.NET, matching what NewRowFromBuilder creates. The two
        ''' have to change together.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_070Row)
        End Function

        ''' <summary>
        ''' Searches on the primary key set by the unique constraint in InitClass. For example,
        ''' FindByKey("A01") returns that row or Nothing when no row has that key. Without a primary
        ''' key, Rows.Find throws instead.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String) As _760_070Row
            Return CType(Rows.Find(New Object() {ChiavePadre}), _760_070Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row for 760_070. Bridator String, Short and Integer properties read and write the
    ''' columns through the DataColumn fields cached in the table. Some Short setters store only
    ''' listed values.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_070Row
        Inherits DataRowBase


        ''' <summary>
        ''' The owning table, cast once. It lets each property reach the cached column fields
        ''' without a name lookup.
        ''' </summary>
        Private dt760_070 As _760_070DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The table is cached once when ADO.NET builds the row, and every property reaches
            ' bridator column through it.
            Me.dt760_070 = CType(Me.Table, _760_070DataTable)
        End Sub

        ''' <summary>
        ''' Each getter passes the cell, read through the row indexer (which yields DBNull for an
        ''' empty cell), along with the column name to a helper of the base class. Each setter hands
        ''' the value, the current cell and the name to SetField.
        ''' </summary>
        Public Property FLAG() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.FLAGColumn), Me.dt760_070.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.FLAGColumn), Value, Me.dt760_070.FLAGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Text placed here is limited by the column to six characters.
        ''' </summary>
        Public Property DatVar() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.DatVarColumn), Me.dt760_070.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.DatVarColumn), Value, Me.dt760_070.DatVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Text placed here is limited by the column to four characters.
        ''' </summary>
        Public Property OraVar() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.OraVarColumn), Me.dt760_070.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.OraVarColumn), Value, Me.dt760_070.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.FlagEditColumn), Me.dt760_070.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.FlagEditColumn), Value, Me.dt760_070.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiavePadre is the primary key and holds at most three characters. On a row already in
        ''' the table, setting it to a value another row has makes the table reject the change.
        ''' </summary>
        Public Property ChiavePadre() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.ChiavePadreColumn), Me.dt760_070.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.ChiavePadreColumn), Value, Me.dt760_070.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This setter stores only 0 or 1. Every other Short is refused by the check in the setter.
        ''' </summary>
        Public Property NoChiusa() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.NoChiusaColumn), Me.dt760_070.NoChiusaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The test looks for the value's decimal text inside the list text. For example, 1
                ' gives "1", which is found, so it is stored; 2 gives "2", which is not, so it is
                ' refused. Short.ToString never adds leading zeros, so multi-digit values such as
                ' 10 and negative values such as -1 never match a list of single digits.
                If Not "0|1".Contains(Value.ToString()) Then
                    ' A rejected value shows a modal message box and the setter then returns
                    ' normally. No exception reaches the caller and the column keeps bridator
                    ' previous value, so code that sets this property cannot tell from the
                    ' call that nothing was written. The check lives only in this setter, so
                    ' values that arrive through Merge, ItemArray or the row indexer are
                    ' stored without it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna NoChiusa della tabella 760_070", Value.ToString()))
                Else
                    SetField(Me(Me.dt760_070.NoChiusaColumn), Value, Me.dt760_070.NoChiusaColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' No list check here, so any Short is stored.
        ''' </summary>
        Public Property VisErrori() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.VisErroriColumn), Me.dt760_070.VisErroriColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_070.VisErroriColumn), Value, Me.dt760_070.VisErroriColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Allowed values are 1, 2 and 3, so 0 is refused. For example, setting 0 looks for "0" in
        ''' "1|2|3", finds nothing, shows the message and leaves the cell as it was.
        ''' </summary>
        Public Property GestAnagra() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.GestAnagraColumn), Me.dt760_070.GestAnagraColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "1|2|3".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GestAnagra della tabella 760_070", Value.ToString()))
                Else
                    SetField(Me(Me.dt760_070.GestAnagraColumn), Value, Me.dt760_070.GestAnagraColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' GestImmobili stores any Short without a list check.
        ''' </summary>
        Public Property GestImmobili() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.GestImmobiliColumn), Me.dt760_070.GestImmobiliColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_070.GestImmobiliColumn), Value, Me.dt760_070.GestImmobiliColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only 0 and 1 are stored; any other value goes down the same message-box path as
        ''' NoChiusa.
        ''' </summary>
        Public Property SceltaAccesso() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.SceltaAccessoColumn), Me.dt760_070.SceltaAccessoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SceltaAccesso della tabella 760_070", Value.ToString()))
                Else
                    SetField(Me(Me.dt760_070.SceltaAccessoColumn), Value, Me.dt760_070.SceltaAccessoColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same 0 or 1 rule as SceltaAccesso. For example, 5 is refused and the cell keeps its
        ''' previous value.
        ''' </summary>
        Public Property GestF24() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.GestF24Column), Me.dt760_070.GestF24Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GestF24 della tabella 760_070", Value.ToString()))
                Else
                    SetField(Me(Me.dt760_070.GestF24Column), Value, Me.dt760_070.GestF24Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Restricted to 0 and 1 in the same way as the setters above.
        ''' </summary>
        Public Property GestNote() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.GestNoteColumn), Me.dt760_070.GestNoteColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GestNote della tabella 760_070", Value.ToString()))
                Else
                    SetField(Me(Me.dt760_070.GestNoteColumn), Value, Me.dt760_070.GestNoteColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The column allows at most three characters.
        ''' </summary>
        Public Property KEYCAF() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.KEYCAFColumn), Me.dt760_070.KEYCAFColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.KEYCAFColumn), Value, Me.dt760_070.KEYCAFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TrasfAuto and CollegaConta, just below, store any Short without a list check.
        ''' </summary>
        Public Property TrasfAuto() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.TrasfAutoColumn), Me.dt760_070.TrasfAutoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_070.TrasfAutoColumn), Value, Me.dt760_070.TrasfAutoColumn.ColumnName)
            End Set
        End Property
        Public Property CollegaConta() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.CollegaContaColumn), Me.dt760_070.CollegaContaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_070.CollegaContaColumn), Value, Me.dt760_070.CollegaContaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only 0 and 1 are stored for RapprAmm; other values show the message and write nothing.
        ''' </summary>
        Public Property RapprAmm() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.RapprAmmColumn), Me.dt760_070.RapprAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RapprAmm della tabella 760_070", Value.ToString()))
                Else
                    SetField(Me(Me.dt760_070.RapprAmmColumn), Value, Me.dt760_070.RapprAmmColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Restricted to 0 and 1 through the same substring test.
        ''' </summary>
        Public Property CheckConversione() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.CheckConversioneColumn), Me.dt760_070.CheckConversioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CheckConversione della tabella 760_070", Value.ToString()))
                Else
                    SetField(Me(Me.dt760_070.CheckConversioneColumn), Value, Me.dt760_070.CheckConversioneColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Filler01 and TrasfAutoF24 store any Short without a list check.
        ''' </summary>
        Public Property Filler01() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.Filler01Column), Me.dt760_070.Filler01Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_070.Filler01Column), Value, Me.dt760_070.Filler01Column.ColumnName)
            End Set
        End Property
        Public Property TrasfAutoF24() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.TrasfAutoF24Column), Me.dt760_070.TrasfAutoF24Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_070.TrasfAutoF24Column), Value, Me.dt760_070.TrasfAutoF24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This and each NomeFile or Descrizione property below maps to a 50-character column.
        ''' Longer text is rejected by the column, not by the setter.
        ''' </summary>
        Public Property NomeFileSaldo() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.NomeFileSaldoColumn), Me.dt760_070.NomeFileSaldoColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.NomeFileSaldoColumn), Value, Me.dt760_070.NomeFileSaldoColumn.ColumnName)
            End Set
        End Property
        Public Property DescrizioneSaldo() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.DescrizioneSaldoColumn), Me.dt760_070.DescrizioneSaldoColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.DescrizioneSaldoColumn), Value, Me.dt760_070.DescrizioneSaldoColumn.ColumnName)
            End Set
        End Property
        Public Property NomeFileAcc() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.NomeFileAccColumn), Me.dt760_070.NomeFileAccColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.NomeFileAccColumn), Value, Me.dt760_070.NomeFileAccColumn.ColumnName)
            End Set
        End Property
        Public Property DescrizioneAcc() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.DescrizioneAccColumn), Me.dt760_070.DescrizioneAccColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.DescrizioneAccColumn), Value, Me.dt760_070.DescrizioneAccColumn.ColumnName)
            End Set
        End Property
        Public Property NomeFileCirc() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.NomeFileCircColumn), Me.dt760_070.NomeFileCircColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.NomeFileCircColumn), Value, Me.dt760_070.NomeFileCircColumn.ColumnName)
            End Set
        End Property
        Public Property DescrizioneCirc() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.DescrizioneCircColumn), Me.dt760_070.DescrizioneCircColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.DescrizioneCircColumn), Value, Me.dt760_070.DescrizioneCircColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only 0 and 1 are stored; other values end in a message box with no write.
        ''' </summary>
        Public Property VerificaComp() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.VerificaCompColumn), Me.dt760_070.VerificaCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna VerificaComp della tabella 760_070", Value.ToString()))
                Else
                    SetField(Me(Me.dt760_070.VerificaCompColumn), Value, Me.dt760_070.VerificaCompColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Collega740 stores any Short without a list check.
        ''' </summary>
        Public Property Collega740() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.Collega740Column), Me.dt760_070.Collega740Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_070.Collega740Column), Value, Me.dt760_070.Collega740Column.ColumnName)
            End Set
        End Property
        Public Property NomeFileVers() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.NomeFileVersColumn), Me.dt760_070.NomeFileVersColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.NomeFileVersColumn), Value, Me.dt760_070.NomeFileVersColumn.ColumnName)
            End Set
        End Property
        Public Property DescrizioneVers() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.DescrizioneVersColumn), Me.dt760_070.DescrizioneVersColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.DescrizioneVersColumn), Value, Me.dt760_070.DescrizioneVersColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Backed by a one-character column.
        ''' </summary>
        Public Property NascondiAtt() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.NascondiAttColumn), Me.dt760_070.NascondiAttColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.NascondiAttColumn), Value, Me.dt760_070.NascondiAttColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Backed by a three-character column.
        ''' </summary>
        Public Property FileLavSimula() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.FileLavSimulaColumn), Me.dt760_070.FileLavSimulaColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.FileLavSimulaColumn), Value, Me.dt760_070.FileLavSimulaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This and the setters that follow, up to ModUtiCreRX, all apply the 0 or 1 check. For
        ''' example, -1 gives "-1", which is not found in "0|1", so it is refused.
        ''' </summary>
        Public Property RipDatiTrasfSoc() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.RipDatiTrasfSocColumn), Me.dt760_070.RipDatiTrasfSocColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipDatiTrasfSoc della tabella 760_070", Value.ToString()))
                Else
                    SetField(Me(Me.dt760_070.RipDatiTrasfSocColumn), Value, Me.dt760_070.RipDatiTrasfSocColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Restricted to 0 and 1.
        ''' </summary>
        Public Property ModCompInt() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.ModCompIntColumn), Me.dt760_070.ModCompIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ModCompInt della tabella 760_070", Value.ToString()))
                Else
                    SetField(Me(Me.dt760_070.ModCompIntColumn), Value, Me.dt760_070.ModCompIntColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Restricted to 0 and 1.
        ''' </summary>
        Public Property CreRXF24() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.CreRXF24Column), Me.dt760_070.CreRXF24Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CreRXF24 della tabella 760_070", Value.ToString()))
                Else
                    SetField(Me(Me.dt760_070.CreRXF24Column), Value, Me.dt760_070.CreRXF24Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Restricted to 0 and 1.
        ''' </summary>
        Public Property F24SoloVers() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.F24SoloVersColumn), Me.dt760_070.F24SoloVersColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F24SoloVers della tabella 760_070", Value.ToString()))
                Else
                    SetField(Me(Me.dt760_070.F24SoloVersColumn), Value, Me.dt760_070.F24SoloVersColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Restricted to 0 and 1.
        ''' </summary>
        Public Property FiltroMessaggi() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.FiltroMessaggiColumn), Me.dt760_070.FiltroMessaggiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FiltroMessaggi della tabella 760_070", Value.ToString()))
                Else
                    SetField(Me(Me.dt760_070.FiltroMessaggiColumn), Value, Me.dt760_070.FiltroMessaggiColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Restricted to 0 and 1. This is the last of the checked setters in the class.
        ''' </summary>
        Public Property ModUtiCreRX() As Short

            Get
                Return GetFieldShort(Me(Me.dt760_070.ModUtiCreRXColumn), Me.dt760_070.ModUtiCreRXColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ModUtiCreRX della tabella 760_070", Value.ToString()))
                Else
                    SetField(Me(Me.dt760_070.ModUtiCreRXColumn), Value, Me.dt760_070.ModUtiCreRXColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Backed by a three-character column.
        ''' </summary>
        Public Property PrefissoTok() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.PrefissoTokColumn), Me.dt760_070.PrefissoTokColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.PrefissoTokColumn), Value, Me.dt760_070.PrefissoTokColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Backed by an eight-character column. The value is kept as text, so no date parsing or
        ''' format check happens here.
        ''' </summary>
        Public Property DataTerminePres() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.DataTerminePresColumn), Me.dt760_070.DataTerminePresColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.DataTerminePresColumn), Value, Me.dt760_070.DataTerminePresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Backed by a three-character column.
        ''' </summary>
        Public Property FileLavRidAccPrev() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.FileLavRidAccPrevColumn), Me.dt760_070.FileLavRidAccPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.FileLavRidAccPrevColumn), Value, Me.dt760_070.FileLavRidAccPrevColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Backed by the 160-character column, the widest in the table.
        ''' </summary>
        Public Property PercorsoCSVZoom() As [String]

            Get
                Return GetFieldString(Me(Me.dt760_070.PercorsoCSVZoomColumn), Me.dt760_070.PercorsoCSVZoomColumn.ColumnName)
            End Get
            Set(ByVal Value As [String])
                SetField(Me(Me.dt760_070.PercorsoCSVZoomColumn), Value, Me.dt760_070.PercorsoCSVZoomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Setting Sys_Identity overrides the value the auto-increment generated. This column
        ''' carries no unique constraint of bridator own.
        ''' </summary>
        Public Property Sys_Identity() As Integer

            Get
                ' The column does not allow DBNull and is filled when the row is created, so a row
                ' made through New_760_070Row already holds a number before it is added.
                Return GetFieldInt(Me(Me.dt760_070.Sys_IdentityColumn), Me.dt760_070.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(Me.dt760_070.Sys_IdentityColumn), Value, Me.dt760_070.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
    End Class
#End Region
End Class
