Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable is needed for the protected deserialization constructor to be used.
''' DebuggerStepThrough makes the debugger step over the code in this class.
''' </summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_148
      Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " SLM Generated Code "
    ''' <summary>
    ''' Cached reference to the typed table. InitClass sets it for a new data set, and InitVars
    ''' resets it after deserialization and cloning, so it points at whatever Tables("760_148")
    ''' holds when InitVars last ran.
    ''' </summary>
    Private dt760_148 As _760_148DataTable

#End Region

#Region " Standard Template code "

#Region " Constructors "

    ''' <summary>
    ''' Builds a new, empty data set. InitClass gives it its name, switches constraint checking on
    ''' and adds one typed table that already has all 87 columns and the KEYCAF unique key, but no
    ''' rows.
    ''' </summary>
    Public Sub New()
        ' Must run before the _760_148 property is used, because until then the cached field is
        ' Nothing and the property returns Nothing.
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the stream carries an XmlSchema, the typed table is
    ''' rebuilt from that schema. Without one, a fresh table is created by InitClass. Either way
    ''' the row data is read afterwards by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        
        ' SerializationInfo.GetValue throws a SerializationException when the stream has no
        ' "XmlSchema" entry at all, so such a stream never reaches either branch below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        ' Any schema string that is not Nothing selects the rebuild-from-schema branch. Nothing
        ' falls back to the fixed layout built by InitClass.
        If (Not (strSchema) Is Nothing) Then
            ' Scratch, untyped data set used only to parse the schema. Its tables are not kept,
            ' because Merge below copies their layout into this instance.
            Dim ds As System.Data.DataSet = New System.Data.DataSet()

            ' StringReader and XmlTextReader let ReadXmlSchema parse the schema from memory. A
            ' malformed schema makes ReadXmlSchema throw, and the constructor then fails before
            ' any table is added to this instance.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' Only a table named "760_148" is wrapped in the typed class. If the schema lacks
            ' it, the data set holds only untyped tables and the _760_148 property returns
            ' Nothing.
            If ds.Tables("760_148") IsNot Nothing Then Me.Tables.Add(New _760_148DataTable(ds.Tables("760_148")))

            ' The name comes from the serialized schema instead of the fixed "ds760_148" that
            ' InitClass would set, so a stream written under another name keeps that name.
            Me.DataSetName = ds.DataSetName
            ' Copied before Merge, so a stream written with constraint checking switched off is
            ' rebuilt with it still off, and the reverse.
            Me.EnforceConstraints = ds.EnforceConstraints

            ' Merge copies the schema into the empty typed table added above. That table was
            ' built from the name alone and has no columns yet, so it must already be in
            ' Tables at this point. MissingSchemaAction.Add then creates bridator columns and also
            ' adds, as plain tables, any other tables the schema carries.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' InitVars has to run after Merge. Until then the typed table has no columns and
            ' every cached column field would stay Nothing.
            Me.InitVars()
        Else
            ' This path builds the table through the parameterless table constructor, so its
            ' columns already exist and InitClass sets the cached field itself. No separate
            ' InitVars call is needed here.
            Me.InitClass()
        End If

        ' Runs in both branches, so the table and bridator columns must exist before the rows are
        ' read into them.
        Me.GetSerializationData(info, context)
        
    End Sub

#End Region

#Region " Init "

    ''' <summary>
    ''' Rebinds the cached table field by name. If no "760_148" table is present, the field
    ''' stays Nothing and column binding is skipped.
    ''' </summary>
    Friend Sub InitVars()

        ' Looks the table up by name and casts it. If a table with that name exists but is not of
        ' the typed class, CType throws InvalidCastException instead of returning Nothing.
        Me.dt760_148 = CType(Me.Tables("760_148"), _760_148DataTable)
        ' Hands the binding of the 87 column fields to the table's own InitVars, which finds each
        ' column by name.
        If (Not Me.dt760_148 Is Nothing) Then Me.dt760_148.InitVars()

    End Sub

    ''' <summary>
    ''' Builds a new, empty data set with the typed table. EnforceConstraints is True, so the
    ''' KEYCAF key is checked on every row added.
    ''' </summary>
    Private Sub InitClass()
       
        ' Fixed default name. On the deserialization path the name read from the schema is used
        ' instead.
        Me.DataSetName = "ds760_148"
        Me.EnforceConstraints = True
        ' The parameterless table constructor runs the table's InitClass, so the table arrives
        ' with all 87 columns, the Uqc760_148 key and its base-class settings already in place.
        Me.dt760_148 = New _760_148DataTable()
        ' Once added, the table can be found by the name "760_148", which InitVars and
        ' GetTabellaByType use to find it.
        Me.Tables.Add(Me.dt760_148)

    End Sub

#End Region

#Region "ShouldSerialize"
    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-level serialization. The
    ''' typed table is rebuilt by this class's constructors instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection. This data set defines no
    ''' relations of bridator own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region "GetTableClassed"

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, or Nothing when none
    ''' does. A table of a derived type does not match.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        ' Tables are scanned in collection order, so when two tables share the same runtime type
        ' the earlier one is returned. With an empty collection the loop body never runs.
        For Each dt As System.Data.DataTable In Me.Tables

            ' The comparison is exact type equality, not assignability. Passing a base type
            ' such as DataTableBase finds nothing.
            If Object.Equals(dt.GetType(), objtype) Then Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)

        Next

        ' Reached only when no table matched, which includes the case of an empty Tables
        ' collection.
        Return Nothing

    End Function
#End Region

#Region " Properties "

    ''' <summary>
    ''' Returns the cached field rather than looking the table up again. If code adds or removes
    ''' tables directly, the value stays stale until InitVars runs again.
    ''' </summary>
    Public ReadOnly Property _760_148() As _760_148DataTable
        Get
            Return Me.dt760_148
        End Get
    End Property
  
#End Region

#Region " Shadow Methods "

    ''' <summary>
    ''' The base Clone copies the schema. InitVars then points the cached dt760_148 field at the
    ''' table the clone actually holds, so the _760_148 accessor of the copy never returns this
    ''' instance's table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet

        ' The cast relies on the base Clone creating an instance of this same runtime type. As
        ' with any DataSet.Clone, the copy gets the structure but none of the rows.
        Dim cln As ds760_148 = CType(MyBase.Clone, ds760_148)

        cln.InitVars()

        Return cln

    End Function

#End Region

#End Region

#Region " Table Data "

#Region " _760_148 "

    ''' <summary>
    ''' Typed table for 760_148. It keeps one DataColumn field per column, 87 in all. InitClass
    ''' fills these fields while it creates the columns, and InitVars fills them when the columns
    ''' came from somewhere else, such as a clone or a merged schema.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_148DataTable
         Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
         Implements System.Collections.IEnumerable

        ' Columns
        Private dcFLAG As System.Data.DataColumn
        ''' <summary>
        ''' Key column: a string of up to 3 characters and the only column in the Uqc760_148 unique
        ''' key, so FindByKey and the duplicate check both depend on it.
        ''' </summary>
        Private dcKEYCAF As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 6 characters with no format check in its row setter.
        ''' </summary>
        Private dcDatVar As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 4 characters, paired with DatVar.
        ''' </summary>
        Private dcOraVar As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 2 characters. Its row setter accepts only the codes 10, 11, 12 and 13.
        ''' </summary>
        Private dcTipoSog As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 16 characters. Its row setter makes no value check.
        ''' </summary>
        Private dcCodFisCaf As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 40 characters.
        ''' </summary>
        Private dcNomeCaf As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 5 characters.
        ''' </summary>
        Private dcNumAlbo As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 4 characters.
        ''' </summary>
        Private dcCodComCaf As System.Data.DataColumn
        ''' <summary>
        ''' Int16 column. Its row setter accepts only 0 and 1.
        ''' </summary>
        Private dcFisDiv As System.Data.DataColumn
        ''' <summary>
        ''' One-character string with no list check in its setter.
        ''' </summary>
        Private dcAvviso As System.Data.DataColumn
        ''' <summary>
        ''' One-character string with no list check in its setter.
        ''' </summary>
        Private dcAvvisoAltre As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 20 characters.
        ''' </summary>
        Private dcCognomeFor As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 20 characters.
        ''' </summary>
        Private dcNomeFor As System.Data.DataColumn
        ''' <summary>
        ''' One-character string. Its setter accepts a space, 0 or 1.
        ''' </summary>
        Private dcSessoFor As System.Data.DataColumn
        ''' <summary>
        ''' Eight-character date text.
        ''' </summary>
        Private dcDatNasFor As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 4 characters.
        ''' </summary>
        Private dcCodComFor As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 28 characters.
        ''' </summary>
        Private dcComNasFor As System.Data.DataColumn
        ''' <summary>
        ''' Two-character string.
        ''' </summary>
        Private dcProNasFor As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 4 characters.
        ''' </summary>
        Private dcNumIdSede As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 7 characters.
        ''' </summary>
        Private dcNumPrgSede As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 3 characters, narrower than NumPrgSede.
        ''' </summary>
        Private dcNumPrgSede2 As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 28 characters.
        ''' </summary>
        Private dcComCaf As System.Data.DataColumn
        ''' <summary>
        ''' Two-character string.
        ''' </summary>
        Private dcProCaf As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 35 characters.
        ''' </summary>
        Private dcIndCaf As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 5 characters.
        ''' </summary>
        Private dcCapCaf As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 4 characters.
        ''' </summary>
        Private dcPreTel As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 10 characters.
        ''' </summary>
        Private dcNumTel As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 4 characters.
        ''' </summary>
        Private dcPreFax As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 10 characters.
        ''' </summary>
        Private dcNumFax As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 4 characters.
        ''' </summary>
        Private dcCodComLeg As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 28 characters.
        ''' </summary>
        Private dcComLeg As System.Data.DataColumn
        ''' <summary>
        ''' Two-character string.
        ''' </summary>
        Private dcProLeg As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 35 characters.
        ''' </summary>
        Private dcIndLeg As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 5 characters.
        ''' </summary>
        Private dcCapLeg As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 4 characters, the same width as PreTel.
        ''' </summary>
        Private dcPreTelLeg As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 10 characters, the same width as NumTel.
        ''' </summary>
        Private dcNumTelLeg As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 4 characters.
        ''' </summary>
        Private dcPreFaxLeg As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 10 characters.
        ''' </summary>
        Private dcNumFaxLeg As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 16 characters.
        ''' </summary>
        Private dcCodFisDir As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 20 characters.
        ''' </summary>
        Private dcCognomeDir As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 20 characters.
        ''' </summary>
        Private dcNomeDir As System.Data.DataColumn
        ''' <summary>
        ''' One-character string limited by its setter to a space, 0 or 1.
        ''' </summary>
        Private dcSessoDir As System.Data.DataColumn
        ''' <summary>
        ''' Eight-character date text.
        ''' </summary>
        Private dcDatNasDir As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 4 characters.
        ''' </summary>
        Private dcCodComNas As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 28 characters.
        ''' </summary>
        Private dcComNasDir As System.Data.DataColumn
        ''' <summary>
        ''' Two-character string.
        ''' </summary>
        Private dcProNasDir As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 8 characters.
        ''' </summary>
        Private dcTitolo As System.Data.DataColumn
        ''' <summary>
        ''' Int16 column. Its setter accepts 0, 1 or 2.
        ''' </summary>
        Private dcFirma As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 16 characters.
        ''' </summary>
        Private dcCodFisAss As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 20 characters.
        ''' </summary>
        Private dcCognomeAss As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 20 characters.
        ''' </summary>
        Private dcNomeAss As System.Data.DataColumn
        ''' <summary>
        ''' One-character string limited by its setter to a space, 0 or 1.
        ''' </summary>
        Private dcSessoAss As System.Data.DataColumn
        ''' <summary>
        ''' Eight-character date text.
        ''' </summary>
        Private dcDatNasAss As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 4 characters.
        ''' </summary>
        Private dcCodComAss As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 28 characters.
        ''' </summary>
        Private dcComNasAss As System.Data.DataColumn
        ''' <summary>
        ''' Two-character string.
        ''' </summary>
        Private dcProNasAss As System.Data.DataColumn
        ''' <summary>
        ''' Eight-character date text.
        ''' </summary>
        Private dcDatConsegna As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 8 characters.
        ''' </summary>
        Private dcTitoloAltroInt As System.Data.DataColumn
        ''' <summary>
        ''' Int16 column. Its setter accepts 0 or 1.
        ''' </summary>
        Private dcFirmaAltroInt As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 16 characters.
        ''' </summary>
        Private dcCodFisTrib As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 20 characters.
        ''' </summary>
        Private dcCognomeTrib As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 20 characters.
        ''' </summary>
        Private dcNomeTrib As System.Data.DataColumn
        ''' <summary>
        ''' One-character string limited by its setter to a space, 0 or 1.
        ''' </summary>
        Private dcSessoTrib As System.Data.DataColumn
        ''' <summary>
        ''' Eight-character date text.
        ''' </summary>
        Private dcDatNasTrib As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 4 characters.
        ''' </summary>
        Private dcCodComNasTrib As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 28 characters.
        ''' </summary>
        Private dcComNasTrib As System.Data.DataColumn
        ''' <summary>
        ''' Two-character string.
        ''' </summary>
        Private dcProNasTrib As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 8 characters.
        ''' </summary>
        Private dcTitoloTrib As System.Data.DataColumn
        ''' <summary>
        ''' Int16 column. Its setter accepts 0 or 1.
        ''' </summary>
        Private dcFirmaTrib As System.Data.DataColumn
        ''' <summary>
        ''' Int16 column. Its setter accepts 0 or 1.
        ''' </summary>
        Private dcTipoSogVisto As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 11 characters.
        ''' </summary>
        Private dcCofFisVisto As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 12 characters.
        ''' </summary>
        Private dcCodAnaInt As System.Data.DataColumn
        ''' <summary>
        ''' One-character string.
        ''' </summary>
        Private dcNoGestAnag As System.Data.DataColumn
        ''' <summary>
        ''' Eight-character text.
        ''' </summary>
        Private dcDatVarInt As System.Data.DataColumn
        ''' <summary>
        ''' Six-character text.
        ''' </summary>
        Private dcOraVarInt As System.Data.DataColumn
        ''' <summary>
        ''' One-character string.
        ''' </summary>
        Private dcAnagVar As System.Data.DataColumn
        ''' <summary>
        ''' Eight-character text.
        ''' </summary>
        Private dcDatVarCaf As System.Data.DataColumn
        ''' <summary>
        ''' Six-character text.
        ''' </summary>
        Private dcOraVarCaf As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 12 characters.
        ''' </summary>
        Private dcCodAnaCaf As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 12 characters.
        ''' </summary>
        Private dcCodAnaConfor As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 12 characters.
        ''' </summary>
        Private dcCodAnaCertTrib As System.Data.DataColumn
        ''' <summary>
        ''' Int16 column. Its setter accepts 0 or 1.
        ''' </summary>
        Private dcOpzStaImpTel As System.Data.DataColumn
        ''' <summary>
        ''' One-character string.
        ''' </summary>
        Private dcProfesMin5AA As System.Data.DataColumn
        ''' <summary>
        ''' Decimal column with no range check anywhere in this table.
        ''' </summary>
        Private dcPercRiduzione As System.Data.DataColumn
        ''' <summary>
        ''' String of up to 40 characters.
        ''' </summary>
        Private dcRagSoc As System.Data.DataColumn
        ''' <summary>
        ''' Int32 auto-increment column that never allows DBNull. It is not part of the unique key.
        ''' </summary>
        Private dcSys_Identity As System.Data.DataColumn

#Region " Constuctors "
        ''' <summary>
        ''' Used for a fresh data set. InitClass creates all columns and the key constraint
        ''' before the base properties are set.
        ''' </summary>
        Friend Sub New()
            ' The base table is created under the name "760_148". The data set's InitVars, the
            ' deserialization lookup and Merge all match tables by this name, so renaming it
            ' breaks them.
            MyBase.New("760_148")
            ' Runs before the base properties below are set, so all columns and the key already
            ' exist when those properties are assigned.
            InitClass()

            ' Base-class settings. The same literal values are repeated in the other constructor.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""

            ' This value must stay the same in both constructors of the table.
            Me.OrdineAggiornamento = 0

            Me.ProgramNs = "lannodor"
            ' <--- Namespace programma di gestione (p01,p25..)

        End Sub

        ''' <summary>
        ''' A Nothing table argument makes the table.TableName access throw NullReferenceException
        ''' before the base constructor runs.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Only the name is taken from the table passed in. Bridator columns are not copied and
            ' InitClass is not called, so the new table starts with no columns. The caller
            ' must fill them (here by Merge) and then call InitVars.
            MyBase.New(table.TableName)

            ' These settings must match the parameterless constructor. Tables rebuilt during
            ' deserialization come through this path, not that one.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
            ' <--- Namespace programma di gestione (p01,p25..)

        End Sub
#End Region

#Region " Init "

        ''' <summary>
        ''' Binds each cached column field by name. A column missing from the table leaves bridator
        ''' field Nothing, and the matching row property then fails when used. Every column
        ''' added in InitClass needs a line here under the same name, or cloned and deserialized
        ''' tables lose that column's accessor.
        ''' </summary>
        Friend Sub InitVars()

            ' Get Columns
            Me.dcFLAG = Me.Columns("FLAG")
            ' If KEYCAF is missing, this field stays Nothing and every KEYCAF access on a row
            ' fails. The unique constraint keeps working, because it holds its own reference to
            ' the column.
            Me.dcKEYCAF = Me.Columns("KEYCAF")
            ' DataColumnCollection's string indexer returns Nothing for an unknown name instead of
            ' throwing, so a mismatched name here only shows up later, when a row property is
            ' used.
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            ' TipoSog has to be found here for its setter's code check to reach a column at all.
            Me.dcTipoSog = Me.Columns("TipoSog")
            Me.dcCodFisCaf = Me.Columns("CodFisCaf")
            Me.dcNomeCaf = Me.Columns("NomeCaf")
            Me.dcNumAlbo = Me.Columns("NumAlbo")
            Me.dcCodComCaf = Me.Columns("CodComCaf")
            ' FisDiv is Int16. A merged schema that typed it differently would still be bound
            ' here, and the Int16 row property would then convert values on each access.
            Me.dcFisDiv = Me.Columns("FisDiv")
            Me.dcAvviso = Me.Columns("Avviso")
            Me.dcAvvisoAltre = Me.Columns("AvvisoAltre")
            Me.dcCognomeFor = Me.Columns("CognomeFor")
            Me.dcNomeFor = Me.Columns("NomeFor")
            Me.dcSessoFor = Me.Columns("SessoFor")
            Me.dcDatNasFor = Me.Columns("DatNasFor")
            Me.dcCodComFor = Me.Columns("CodComFor")
            Me.dcComNasFor = Me.Columns("ComNasFor")
            Me.dcProNasFor = Me.Columns("ProNasFor")
            Me.dcNumIdSede = Me.Columns("NumIdSede")
            Me.dcNumPrgSede = Me.Columns("NumPrgSede")
            Me.dcNumPrgSede2 = Me.Columns("NumPrgSede2")
            Me.dcComCaf = Me.Columns("ComCaf")
            Me.dcProCaf = Me.Columns("ProCaf")
            Me.dcIndCaf = Me.Columns("IndCaf")
            Me.dcCapCaf = Me.Columns("CapCaf")
            Me.dcPreTel = Me.Columns("PreTel")
            Me.dcNumTel = Me.Columns("NumTel")
            Me.dcPreFax = Me.Columns("PreFax")
            Me.dcNumFax = Me.Columns("NumFax")
            Me.dcCodComLeg = Me.Columns("CodComLeg")
            Me.dcComLeg = Me.Columns("ComLeg")
            Me.dcProLeg = Me.Columns("ProLeg")
            Me.dcIndLeg = Me.Columns("IndLeg")
            Me.dcCapLeg = Me.Columns("CapLeg")
            Me.dcPreTelLeg = Me.Columns("PreTelLeg")
            Me.dcNumTelLeg = Me.Columns("NumTelLeg")
            Me.dcPreFaxLeg = Me.Columns("PreFaxLeg")
            Me.dcNumFaxLeg = Me.Columns("NumFaxLeg")
            Me.dcCodFisDir = Me.Columns("CodFisDir")
            Me.dcCognomeDir = Me.Columns("CognomeDir")
            Me.dcNomeDir = Me.Columns("NomeDir")
            Me.dcSessoDir = Me.Columns("SessoDir")
            Me.dcDatNasDir = Me.Columns("DatNasDir")
            Me.dcCodComNas = Me.Columns("CodComNas")
            Me.dcComNasDir = Me.Columns("ComNasDir")
            Me.dcProNasDir = Me.Columns("ProNasDir")
            Me.dcTitolo = Me.Columns("Titolo")
            ' Firma is one of the six Int16 columns whose setters check the value against a list.
            Me.dcFirma = Me.Columns("Firma")
            Me.dcCodFisAss = Me.Columns("CodFisAss")
            Me.dcCognomeAss = Me.Columns("CognomeAss")
            Me.dcNomeAss = Me.Columns("NomeAss")
            Me.dcSessoAss = Me.Columns("SessoAss")
            Me.dcDatNasAss = Me.Columns("DatNasAss")
            Me.dcCodComAss = Me.Columns("CodComAss")
            Me.dcComNasAss = Me.Columns("ComNasAss")
            Me.dcProNasAss = Me.Columns("ProNasAss")
            Me.dcDatConsegna = Me.Columns("DatConsegna")
            Me.dcTitoloAltroInt = Me.Columns("TitoloAltroInt")
            Me.dcFirmaAltroInt = Me.Columns("FirmaAltroInt")
            Me.dcCodFisTrib = Me.Columns("CodFisTrib")
            Me.dcCognomeTrib = Me.Columns("CognomeTrib")
            Me.dcNomeTrib = Me.Columns("NomeTrib")
            Me.dcSessoTrib = Me.Columns("SessoTrib")
            Me.dcDatNasTrib = Me.Columns("DatNasTrib")
            Me.dcCodComNasTrib = Me.Columns("CodComNasTrib")
            Me.dcComNasTrib = Me.Columns("ComNasTrib")
            Me.dcProNasTrib = Me.Columns("ProNasTrib")
            Me.dcTitoloTrib = Me.Columns("TitoloTrib")
            Me.dcFirmaTrib = Me.Columns("FirmaTrib")
            Me.dcTipoSogVisto = Me.Columns("TipoSogVisto")
            ' Looked up as CofFisVisto, the name InitClass gives it. A lookup under any other name
            ' leaves this field Nothing.
            Me.dcCofFisVisto = Me.Columns("CofFisVisto")
            Me.dcCodAnaInt = Me.Columns("CodAnaInt")
            Me.dcNoGestAnag = Me.Columns("NoGestAnag")
            Me.dcDatVarInt = Me.Columns("DatVarInt")
            Me.dcOraVarInt = Me.Columns("OraVarInt")
            Me.dcAnagVar = Me.Columns("AnagVar")
            Me.dcDatVarCaf = Me.Columns("DatVarCaf")
            Me.dcOraVarCaf = Me.Columns("OraVarCaf")
            Me.dcCodAnaCaf = Me.Columns("CodAnaCaf")
            Me.dcCodAnaConfor = Me.Columns("CodAnaConfor")
            Me.dcCodAnaCertTrib = Me.Columns("CodAnaCertTrib")
            Me.dcOpzStaImpTel = Me.Columns("OpzStaImpTel")
            Me.dcProfesMin5AA = Me.Columns("ProfesMin5AA")
            ' PercRiduzione is the only Decimal column, read by both the plain property and the
            ' overload that takes a flag.
            Me.dcPercRiduzione = Me.Columns("PercRiduzione")
            Me.dcRagSoc = Me.Columns("RagSoc")
            ' Last of the 87 lookups. This count must stay equal to the number of columns
            ' InitClass creates.
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
        End Sub

        ''' <summary>
        ''' Every string column gets a MaxLength. Assigning a longer string raises an
        ''' ArgumentException from ADO.NET, so the lengths set here are hard limits for every
        ''' setter below. Adding a column here also requires a line in InitVars, an accessor and
        ''' a row property.
        ''' </summary>
        Private Sub InitClass()

            ' FLAG
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FLAG holds one character, so assigning "AB" raises ArgumentException, while a single
            ' character is accepted.
            Me.dcFLAG.MaxLength = 1
            ' FLAG is added first and so has ordinal 0, with KEYCAF at 1. Code that reads
            ' ItemArray by position depends on this order.
            Me.Columns.Add(Me.dcFLAG)

            ' KEYCAF
            Me.dcKEYCAF = New System.Data.DataColumn("KEYCAF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Three characters at most, so a key such as "A12" fits and "A123" is refused before
            ' the unique constraint is even checked.
            Me.dcKEYCAF.MaxLength = 3
            ' The "PK" extended property is a marker read by the base classes. The key that
            ' ADO.NET actually enforces is the constraint added at the end of InitClass.
            Me.dcKEYCAF.ExtendedProperties.Add("PK", True)
            ' KEYCAF must already be in Columns when the constraint at the end of InitClass refers
            ' to it.
            Me.Columns.Add(Me.dcKEYCAF)

            ' DatVar
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar holds at most 6 characters and OraVar at most 4. The later DatVar*
            ' columns allow 8, and OraVarInt and OraVarCaf allow 6, so values cannot be copied
            ' between them without checking their length.
            Me.dcDatVar.MaxLength = 6
            ' DatVar is at ordinal 2 and OraVar at ordinal 3.
            Me.Columns.Add(Me.dcDatVar)

            ' OraVar
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)

            ' TipoSog
            Me.dcTipoSog = New System.Data.DataColumn("TipoSog", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Two characters is exactly the width of the four codes that the TipoSog setter
            ' accepts, so every accepted code fits.
            Me.dcTipoSog.MaxLength = 2
            Me.Columns.Add(Me.dcTipoSog)

            ' CodFisCaf
            Me.dcCodFisCaf = New System.Data.DataColumn("CodFisCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sixteen characters, the same width as CodFisDir, CodFisAss and CodFisTrib.
            Me.dcCodFisCaf.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisCaf)

            ' NomeCaf
            Me.dcNomeCaf = New System.Data.DataColumn("NomeCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Forty characters, the same width as RagSoc.
            Me.dcNomeCaf.MaxLength = 40
            Me.Columns.Add(Me.dcNomeCaf)

            ' NumAlbo
            Me.dcNumAlbo = New System.Data.DataColumn("NumAlbo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumAlbo.MaxLength = 5
            Me.Columns.Add(Me.dcNumAlbo)

            ' CodComCaf
            Me.dcCodComCaf = New System.Data.DataColumn("CodComCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Four characters, the same width as CodComFor, CodComLeg, CodComNas, CodComAss and
            ' CodComNasTrib.
            Me.dcCodComCaf.MaxLength = 4
            Me.Columns.Add(Me.dcCodComCaf)

            ' FisDiv
            Me.dcFisDiv = New System.Data.DataColumn("FisDiv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' FisDiv is Int16, not string. Bridator row setter compares the number's text form
            ' against the allowed list.
            Me.Columns.Add(Me.dcFisDiv)

            ' Avviso
            Me.dcAvviso = New System.Data.DataColumn("Avviso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAvviso.MaxLength = 1
            Me.Columns.Add(Me.dcAvviso)

            ' AvvisoAltre
            Me.dcAvvisoAltre = New System.Data.DataColumn("AvvisoAltre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAvvisoAltre.MaxLength = 1
            Me.Columns.Add(Me.dcAvvisoAltre)

            ' CognomeFor
            Me.dcCognomeFor = New System.Data.DataColumn("CognomeFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeFor.MaxLength = 20
            Me.Columns.Add(Me.dcCognomeFor)

            ' NomeFor
            Me.dcNomeFor = New System.Data.DataColumn("NomeFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeFor.MaxLength = 20
            Me.Columns.Add(Me.dcNomeFor)

            ' SessoFor
            Me.dcSessoFor = New System.Data.DataColumn("SessoFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' One character fits each value the SessoFor setter accepts: a space, 0 or 1.
            Me.dcSessoFor.MaxLength = 1
            Me.Columns.Add(Me.dcSessoFor)

            ' DatNasFor
            Me.dcDatNasFor = New System.Data.DataColumn("DatNasFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Dates are stored as text of at most 8 characters, not as DateTime. No date check
            ' is made when they are set.
            Me.dcDatNasFor.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasFor)

            ' CodComFor
            Me.dcCodComFor = New System.Data.DataColumn("CodComFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComFor.MaxLength = 4
            Me.Columns.Add(Me.dcCodComFor)

            ' ComNasFor
            Me.dcComNasFor = New System.Data.DataColumn("ComNasFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Twenty-eight characters, the same width as ComCaf, ComLeg, ComNasDir, ComNasAss and
            ' ComNasTrib.
            Me.dcComNasFor.MaxLength = 28
            Me.Columns.Add(Me.dcComNasFor)

            ' ProNasFor
            Me.dcProNasFor = New System.Data.DataColumn("ProNasFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Two characters, the same width as every other Pro* column.
            Me.dcProNasFor.MaxLength = 2
            Me.Columns.Add(Me.dcProNasFor)

            ' NumIdSede
            Me.dcNumIdSede = New System.Data.DataColumn("NumIdSede", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumIdSede.MaxLength = 4
            Me.Columns.Add(Me.dcNumIdSede)

            ' NumPrgSede
            Me.dcNumPrgSede = New System.Data.DataColumn("NumPrgSede", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Seven characters. NumPrgSede2 below allows only 3, so a value copied from here to
            ' there can overflow.
            Me.dcNumPrgSede.MaxLength = 7
            Me.Columns.Add(Me.dcNumPrgSede)

            ' NumPrgSede2
            Me.dcNumPrgSede2 = New System.Data.DataColumn("NumPrgSede2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumPrgSede2.MaxLength = 3
            Me.Columns.Add(Me.dcNumPrgSede2)

            ' ComCaf
            Me.dcComCaf = New System.Data.DataColumn("ComCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComCaf.MaxLength = 28
            Me.Columns.Add(Me.dcComCaf)

            ' ProCaf
            Me.dcProCaf = New System.Data.DataColumn("ProCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProCaf.MaxLength = 2
            Me.Columns.Add(Me.dcProCaf)

            ' IndCaf
            Me.dcIndCaf = New System.Data.DataColumn("IndCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Thirty-five characters, the same width as IndLeg.
            Me.dcIndCaf.MaxLength = 35
            Me.Columns.Add(Me.dcIndCaf)

            ' CapCaf
            Me.dcCapCaf = New System.Data.DataColumn("CapCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Five characters, the same width as CapLeg.
            Me.dcCapCaf.MaxLength = 5
            Me.Columns.Add(Me.dcCapCaf)

            ' PreTel
            Me.dcPreTel = New System.Data.DataColumn("PreTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPreTel.MaxLength = 4
            Me.Columns.Add(Me.dcPreTel)

            ' NumTel
            Me.dcNumTel = New System.Data.DataColumn("NumTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Ten characters for the number and 4 for PreTel, so the two fields together hold up
            ' to 14.
            Me.dcNumTel.MaxLength = 10
            Me.Columns.Add(Me.dcNumTel)

            ' PreFax
            Me.dcPreFax = New System.Data.DataColumn("PreFax", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPreFax.MaxLength = 4
            Me.Columns.Add(Me.dcPreFax)

            ' NumFax
            Me.dcNumFax = New System.Data.DataColumn("NumFax", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumFax.MaxLength = 10
            Me.Columns.Add(Me.dcNumFax)

            ' CodComLeg
            Me.dcCodComLeg = New System.Data.DataColumn("CodComLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComLeg.MaxLength = 4
            Me.Columns.Add(Me.dcCodComLeg)

            ' ComLeg
            Me.dcComLeg = New System.Data.DataColumn("ComLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComLeg.MaxLength = 28
            Me.Columns.Add(Me.dcComLeg)

            ' ProLeg
            Me.dcProLeg = New System.Data.DataColumn("ProLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProLeg.MaxLength = 2
            Me.Columns.Add(Me.dcProLeg)

            ' IndLeg
            Me.dcIndLeg = New System.Data.DataColumn("IndLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIndLeg.MaxLength = 35
            Me.Columns.Add(Me.dcIndLeg)

            ' CapLeg
            Me.dcCapLeg = New System.Data.DataColumn("CapLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCapLeg.MaxLength = 5
            Me.Columns.Add(Me.dcCapLeg)

            ' PreTelLeg
            Me.dcPreTelLeg = New System.Data.DataColumn("PreTelLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPreTelLeg.MaxLength = 4
            Me.Columns.Add(Me.dcPreTelLeg)

            ' NumTelLeg
            Me.dcNumTelLeg = New System.Data.DataColumn("NumTelLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumTelLeg.MaxLength = 10
            Me.Columns.Add(Me.dcNumTelLeg)

            ' PreFaxLeg
            Me.dcPreFaxLeg = New System.Data.DataColumn("PreFaxLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPreFaxLeg.MaxLength = 4
            Me.Columns.Add(Me.dcPreFaxLeg)

            ' NumFaxLeg
            Me.dcNumFaxLeg = New System.Data.DataColumn("NumFaxLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumFaxLeg.MaxLength = 10
            Me.Columns.Add(Me.dcNumFaxLeg)

            ' CodFisDir
            Me.dcCodFisDir = New System.Data.DataColumn("CodFisDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisDir.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisDir)

            ' CognomeDir
            Me.dcCognomeDir = New System.Data.DataColumn("CognomeDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeDir.MaxLength = 20
            Me.Columns.Add(Me.dcCognomeDir)

            ' NomeDir
            Me.dcNomeDir = New System.Data.DataColumn("NomeDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeDir.MaxLength = 20
            Me.Columns.Add(Me.dcNomeDir)

            ' SessoDir
            Me.dcSessoDir = New System.Data.DataColumn("SessoDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoDir.MaxLength = 1
            Me.Columns.Add(Me.dcSessoDir)

            ' DatNasDir
            Me.dcDatNasDir = New System.Data.DataColumn("DatNasDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasDir.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasDir)

            ' CodComNas
            Me.dcCodComNas = New System.Data.DataColumn("CodComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNas.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNas)

            ' ComNasDir
            Me.dcComNasDir = New System.Data.DataColumn("ComNasDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasDir.MaxLength = 28
            Me.Columns.Add(Me.dcComNasDir)

            ' ProNasDir
            Me.dcProNasDir = New System.Data.DataColumn("ProNasDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasDir.MaxLength = 2
            Me.Columns.Add(Me.dcProNasDir)

            ' Titolo
            Me.dcTitolo = New System.Data.DataColumn("Titolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Eight characters, the same width as TitoloAltroInt and TitoloTrib.
            Me.dcTitolo.MaxLength = 8
            Me.Columns.Add(Me.dcTitolo)

            ' Firma
            Me.dcFirma = New System.Data.DataColumn("Firma", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Int16 with no MaxLength. The only limits on its values are the Int16 range and the
            ' 0, 1, 2 list in the row setter.
            Me.Columns.Add(Me.dcFirma)

            ' CodFisAss
            Me.dcCodFisAss = New System.Data.DataColumn("CodFisAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisAss.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisAss)

            ' CognomeAss
            Me.dcCognomeAss = New System.Data.DataColumn("CognomeAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeAss.MaxLength = 20
            Me.Columns.Add(Me.dcCognomeAss)

            ' NomeAss
            Me.dcNomeAss = New System.Data.DataColumn("NomeAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeAss.MaxLength = 20
            Me.Columns.Add(Me.dcNomeAss)

            ' SessoAss
            Me.dcSessoAss = New System.Data.DataColumn("SessoAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoAss.MaxLength = 1
            Me.Columns.Add(Me.dcSessoAss)

            ' DatNasAss
            Me.dcDatNasAss = New System.Data.DataColumn("DatNasAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasAss.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasAss)

            ' CodComAss
            Me.dcCodComAss = New System.Data.DataColumn("CodComAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComAss.MaxLength = 4
            Me.Columns.Add(Me.dcCodComAss)

            ' ComNasAss
            Me.dcComNasAss = New System.Data.DataColumn("ComNasAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasAss.MaxLength = 28
            Me.Columns.Add(Me.dcComNasAss)

            ' ProNasAss
            Me.dcProNasAss = New System.Data.DataColumn("ProNasAss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasAss.MaxLength = 2
            Me.Columns.Add(Me.dcProNasAss)

            ' DatConsegna
            Me.dcDatConsegna = New System.Data.DataColumn("DatConsegna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatConsegna.MaxLength = 8
            Me.Columns.Add(Me.dcDatConsegna)

            ' TitoloAltroInt
            Me.dcTitoloAltroInt = New System.Data.DataColumn("TitoloAltroInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTitoloAltroInt.MaxLength = 8
            Me.Columns.Add(Me.dcTitoloAltroInt)

            ' FirmaAltroInt
            Me.dcFirmaAltroInt = New System.Data.DataColumn("FirmaAltroInt", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Int16, limited by its setter to 0 or 1.
            Me.Columns.Add(Me.dcFirmaAltroInt)

            ' CodFisTrib
            Me.dcCodFisTrib = New System.Data.DataColumn("CodFisTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisTrib.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisTrib)

            ' CognomeTrib
            Me.dcCognomeTrib = New System.Data.DataColumn("CognomeTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeTrib.MaxLength = 20
            Me.Columns.Add(Me.dcCognomeTrib)

            ' NomeTrib
            Me.dcNomeTrib = New System.Data.DataColumn("NomeTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeTrib.MaxLength = 20
            Me.Columns.Add(Me.dcNomeTrib)

            ' SessoTrib
            Me.dcSessoTrib = New System.Data.DataColumn("SessoTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoTrib.MaxLength = 1
            Me.Columns.Add(Me.dcSessoTrib)

            ' DatNasTrib
            Me.dcDatNasTrib = New System.Data.DataColumn("DatNasTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasTrib.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasTrib)

            ' CodComNasTrib
            Me.dcCodComNasTrib = New System.Data.DataColumn("CodComNasTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNasTrib.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNasTrib)

            ' ComNasTrib
            Me.dcComNasTrib = New System.Data.DataColumn("ComNasTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasTrib.MaxLength = 28
            Me.Columns.Add(Me.dcComNasTrib)

            ' ProNasTrib
            Me.dcProNasTrib = New System.Data.DataColumn("ProNasTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasTrib.MaxLength = 2
            Me.Columns.Add(Me.dcProNasTrib)

            ' TitoloTrib
            Me.dcTitoloTrib = New System.Data.DataColumn("TitoloTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTitoloTrib.MaxLength = 8
            Me.Columns.Add(Me.dcTitoloTrib)

            ' FirmaTrib
            Me.dcFirmaTrib = New System.Data.DataColumn("FirmaTrib", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Int16, limited by its setter to 0 or 1.
            Me.Columns.Add(Me.dcFirmaTrib)

            ' TipoSogVisto
            Me.dcTipoSogVisto = New System.Data.DataColumn("TipoSogVisto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Int16 even though TipoSog is a string column. Its setter limits it to 0 or 1.
            Me.Columns.Add(Me.dcTipoSogVisto)

            ' CofFisVisto
            Me.dcCofFisVisto = New System.Data.DataColumn("CofFisVisto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CofFisVisto allows 11 characters, while the other fiscal-code columns allow 16.
            Me.dcCofFisVisto.MaxLength = 11
            Me.Columns.Add(Me.dcCofFisVisto)

            ' CodAnaInt
            Me.dcCodAnaInt = New System.Data.DataColumn("CodAnaInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Twelve characters, the same width as CodAnaCaf, CodAnaConfor and CodAnaCertTrib.
            Me.dcCodAnaInt.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaInt)

            ' NoGestAnag
            Me.dcNoGestAnag = New System.Data.DataColumn("NoGestAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNoGestAnag.MaxLength = 1
            Me.Columns.Add(Me.dcNoGestAnag)

            ' DatVarInt
            Me.dcDatVarInt = New System.Data.DataColumn("DatVarInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarInt.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarInt)

            ' OraVarInt
            Me.dcOraVarInt = New System.Data.DataColumn("OraVarInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarInt.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarInt)

            ' AnagVar
            Me.dcAnagVar = New System.Data.DataColumn("AnagVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' AnagVar is a one-character string with no list check in its setter, unlike the
            ' Sesso* columns.
            Me.dcAnagVar.MaxLength = 1
            Me.Columns.Add(Me.dcAnagVar)

            ' DatVarCaf
            Me.dcDatVarCaf = New System.Data.DataColumn("DatVarCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCaf.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCaf)

            ' OraVarCaf
            Me.dcOraVarCaf = New System.Data.DataColumn("OraVarCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCaf.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCaf)

            ' CodAnaCaf
            Me.dcCodAnaCaf = New System.Data.DataColumn("CodAnaCaf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaCaf.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaCaf)

            ' CodAnaConfor
            Me.dcCodAnaConfor = New System.Data.DataColumn("CodAnaConfor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaConfor.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaConfor)

            ' CodAnaCertTrib
            Me.dcCodAnaCertTrib = New System.Data.DataColumn("CodAnaCertTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaCertTrib.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaCertTrib)

            ' OpzStaImpTel
            Me.dcOpzStaImpTel = New System.Data.DataColumn("OpzStaImpTel", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Int16, limited by its setter to 0 or 1.
            Me.Columns.Add(Me.dcOpzStaImpTel)

            ' ProfesMin5AA
            Me.dcProfesMin5AA = New System.Data.DataColumn("ProfesMin5AA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProfesMin5AA.MaxLength = 1
            Me.Columns.Add(Me.dcProfesMin5AA)

            ' PercRiduzione
            Me.dcPercRiduzione = New System.Data.DataColumn("PercRiduzione", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Decimal with no limit set here and no check in its setter, so any Decimal value,
            ' such as 150 or -5, is stored as given.
            Me.Columns.Add(Me.dcPercRiduzione)

            ' RagSoc
            Me.dcRagSoc = New System.Data.DataColumn("RagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Forty characters, the same width as NomeCaf.
            Me.dcRagSoc.MaxLength = 40
            Me.Columns.Add(Me.dcRagSoc)

            ' Sys_Identity
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' A row can never hold DBNull here. The auto-increment always supplies a value for
            ' new rows.
            Me.dcSys_Identity.AllowDBNull = False
            ' New rows are numbered 1, 2, 3 and so on in steps of 1. Once rows with higher
            ' values are loaded, new rows continue past the highest, for example 6 after rows
            ' 1 to 5.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            ' Added last, so Sys_Identity has ordinal 86, the highest of the 87 columns.
            Me.Columns.Add(Me.dcSys_Identity)


            ' Constraint: Uqc760_148
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_148", New System.Data.DataColumn() {Me.dcKEYCAF}, True))

        End Sub

#End Region

#Region " Column Accessors "
        ''' <summary>
        ''' Each accessor returns its cached field as it is. The field is Nothing until InitClass or
        ''' InitVars has set it.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        ''' <summary>
        ''' The KEYCAF row property reads this accessor twice per call: once for the cell and once
        ''' for the column name.
        ''' </summary>
        Public ReadOnly Property KEYCAFColumn() As System.Data.DataColumn
            Get
                Return Me.dcKEYCAF
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        Public ReadOnly Property TipoSogColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoSog
            End Get
        End Property
        Public ReadOnly Property CodFisCafColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFisCaf
            End Get
        End Property
        Public ReadOnly Property NomeCafColumn() As System.Data.DataColumn
            Get
                Return Me.dcNomeCaf
            End Get
        End Property
        Public ReadOnly Property NumAlboColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumAlbo
            End Get
        End Property
        Public ReadOnly Property CodComCafColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComCaf
            End Get
        End Property
        ''' <summary>
        ''' Returns the Int16 column that the FisDiv row property reads through GetFieldShort.
        ''' </summary>
        Public ReadOnly Property FisDivColumn() As System.Data.DataColumn
            Get
                Return Me.dcFisDiv
            End Get
        End Property
        Public ReadOnly Property AvvisoColumn() As System.Data.DataColumn
            Get
                Return Me.dcAvviso
            End Get
        End Property
        Public ReadOnly Property AvvisoAltreColumn() As System.Data.DataColumn
            Get
                Return Me.dcAvvisoAltre
            End Get
        End Property
        Public ReadOnly Property CognomeForColumn() As System.Data.DataColumn
            Get
                Return Me.dcCognomeFor
            End Get
        End Property
        Public ReadOnly Property NomeForColumn() As System.Data.DataColumn
            Get
                Return Me.dcNomeFor
            End Get
        End Property
        Public ReadOnly Property SessoForColumn() As System.Data.DataColumn
            Get
                Return Me.dcSessoFor
            End Get
        End Property
        Public ReadOnly Property DatNasForColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatNasFor
            End Get
        End Property
        Public ReadOnly Property CodComForColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComFor
            End Get
        End Property
        Public ReadOnly Property ComNasForColumn() As System.Data.DataColumn
            Get
                Return Me.dcComNasFor
            End Get
        End Property
        Public ReadOnly Property ProNasForColumn() As System.Data.DataColumn
            Get
                Return Me.dcProNasFor
            End Get
        End Property
        Public ReadOnly Property NumIdSedeColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumIdSede
            End Get
        End Property
        Public ReadOnly Property NumPrgSedeColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumPrgSede
            End Get
        End Property
        Public ReadOnly Property NumPrgSede2Column() As System.Data.DataColumn
            Get
                Return Me.dcNumPrgSede2
            End Get
        End Property
        Public ReadOnly Property ComCafColumn() As System.Data.DataColumn
            Get
                Return Me.dcComCaf
            End Get
        End Property
        Public ReadOnly Property ProCafColumn() As System.Data.DataColumn
            Get
                Return Me.dcProCaf
            End Get
        End Property
        Public ReadOnly Property IndCafColumn() As System.Data.DataColumn
            Get
                Return Me.dcIndCaf
            End Get
        End Property
        Public ReadOnly Property CapCafColumn() As System.Data.DataColumn
            Get
                Return Me.dcCapCaf
            End Get
        End Property
        Public ReadOnly Property PreTelColumn() As System.Data.DataColumn
            Get
                Return Me.dcPreTel
            End Get
        End Property
        Public ReadOnly Property NumTelColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumTel
            End Get
        End Property
        Public ReadOnly Property PreFaxColumn() As System.Data.DataColumn
            Get
                Return Me.dcPreFax
            End Get
        End Property
        Public ReadOnly Property NumFaxColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumFax
            End Get
        End Property
        Public ReadOnly Property CodComLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComLeg
            End Get
        End Property
        Public ReadOnly Property ComLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcComLeg
            End Get
        End Property
        Public ReadOnly Property ProLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcProLeg
            End Get
        End Property
        Public ReadOnly Property IndLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcIndLeg
            End Get
        End Property
        Public ReadOnly Property CapLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcCapLeg
            End Get
        End Property
        Public ReadOnly Property PreTelLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcPreTelLeg
            End Get
        End Property
        Public ReadOnly Property NumTelLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumTelLeg
            End Get
        End Property
        Public ReadOnly Property PreFaxLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcPreFaxLeg
            End Get
        End Property
        Public ReadOnly Property NumFaxLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumFaxLeg
            End Get
        End Property
        Public ReadOnly Property CodFisDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFisDir
            End Get
        End Property
        Public ReadOnly Property CognomeDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcCognomeDir
            End Get
        End Property
        Public ReadOnly Property NomeDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcNomeDir
            End Get
        End Property
        Public ReadOnly Property SessoDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcSessoDir
            End Get
        End Property
        Public ReadOnly Property DatNasDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatNasDir
            End Get
        End Property
        Public ReadOnly Property CodComNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComNas
            End Get
        End Property
        Public ReadOnly Property ComNasDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcComNasDir
            End Get
        End Property
        Public ReadOnly Property ProNasDirColumn() As System.Data.DataColumn
            Get
                Return Me.dcProNasDir
            End Get
        End Property
        ''' <summary>
        ''' Returns the string column that the Titolo row property uses.
        ''' </summary>
        Public ReadOnly Property TitoloColumn() As System.Data.DataColumn
            Get
                Return Me.dcTitolo
            End Get
        End Property
        Public ReadOnly Property FirmaColumn() As System.Data.DataColumn
            Get
                Return Me.dcFirma
            End Get
        End Property
        Public ReadOnly Property CodFisAssColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFisAss
            End Get
        End Property
        Public ReadOnly Property CognomeAssColumn() As System.Data.DataColumn
            Get
                Return Me.dcCognomeAss
            End Get
        End Property
        Public ReadOnly Property NomeAssColumn() As System.Data.DataColumn
            Get
                Return Me.dcNomeAss
            End Get
        End Property
        Public ReadOnly Property SessoAssColumn() As System.Data.DataColumn
            Get
                Return Me.dcSessoAss
            End Get
        End Property
        Public ReadOnly Property DatNasAssColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatNasAss
            End Get
        End Property
        Public ReadOnly Property CodComAssColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComAss
            End Get
        End Property
        Public ReadOnly Property ComNasAssColumn() As System.Data.DataColumn
            Get
                Return Me.dcComNasAss
            End Get
        End Property
        Public ReadOnly Property ProNasAssColumn() As System.Data.DataColumn
            Get
                Return Me.dcProNasAss
            End Get
        End Property
        Public ReadOnly Property DatConsegnaColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatConsegna
            End Get
        End Property
        Public ReadOnly Property TitoloAltroIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcTitoloAltroInt
            End Get
        End Property
        Public ReadOnly Property FirmaAltroIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcFirmaAltroInt
            End Get
        End Property
        Public ReadOnly Property CodFisTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFisTrib
            End Get
        End Property
        Public ReadOnly Property CognomeTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcCognomeTrib
            End Get
        End Property
        Public ReadOnly Property NomeTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcNomeTrib
            End Get
        End Property
        Public ReadOnly Property SessoTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcSessoTrib
            End Get
        End Property
        Public ReadOnly Property DatNasTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatNasTrib
            End Get
        End Property
        Public ReadOnly Property CodComNasTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComNasTrib
            End Get
        End Property
        Public ReadOnly Property ComNasTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcComNasTrib
            End Get
        End Property
        Public ReadOnly Property ProNasTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcProNasTrib
            End Get
        End Property
        Public ReadOnly Property TitoloTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcTitoloTrib
            End Get
        End Property
        Public ReadOnly Property FirmaTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcFirmaTrib
            End Get
        End Property
        Public ReadOnly Property TipoSogVistoColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoSogVisto
            End Get
        End Property
        Public ReadOnly Property CofFisVistoColumn() As System.Data.DataColumn
            Get
                Return Me.dcCofFisVisto
            End Get
        End Property
        Public ReadOnly Property CodAnaIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodAnaInt
            End Get
        End Property
        Public ReadOnly Property NoGestAnagColumn() As System.Data.DataColumn
            Get
                Return Me.dcNoGestAnag
            End Get
        End Property
        Public ReadOnly Property DatVarIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarInt
            End Get
        End Property
        Public ReadOnly Property OraVarIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarInt
            End Get
        End Property
        Public ReadOnly Property AnagVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcAnagVar
            End Get
        End Property
        Public ReadOnly Property DatVarCafColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarCaf
            End Get
        End Property
        Public ReadOnly Property OraVarCafColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarCaf
            End Get
        End Property
        Public ReadOnly Property CodAnaCafColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodAnaCaf
            End Get
        End Property
        Public ReadOnly Property CodAnaConforColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodAnaConfor
            End Get
        End Property
        Public ReadOnly Property CodAnaCertTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodAnaCertTrib
            End Get
        End Property
        Public ReadOnly Property OpzStaImpTelColumn() As System.Data.DataColumn
            Get
                Return Me.dcOpzStaImpTel
            End Get
        End Property
        Public ReadOnly Property ProfesMin5AAColumn() As System.Data.DataColumn
            Get
                Return Me.dcProfesMin5AA
            End Get
        End Property
        ''' <summary>
        ''' Used by both PercRiduzione properties on the row class.
        ''' </summary>
        Public ReadOnly Property PercRiduzioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcPercRiduzione
            End Get
        End Property
        Public ReadOnly Property RagSocColumn() As System.Data.DataColumn
            Get
                Return Me.dcRagSoc
            End Get
        End Property
        ''' <summary>
        ''' Last of the 87 accessors, one for each column field.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
#End Region

#Region " IEnumerable "

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that are still
        ''' waiting to be saved.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index runs from 0 to Count - 1. Any other index makes ADO.NET throw
        ''' IndexOutOfRangeException. The cast always succeeds because NewRowFromBuilder creates
        ''' only _760_148Row instances.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_148Row
            Get
                Return CType(Me.Rows(index), _760_148Row)
            End Get
        End Property


#End Region

#Region " Clone "

        ''' <summary>
        ''' The cloned table gets bridator own columns. InitVars rebinds every dc field to them, so
        ''' the column accessors of the copy do not return this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' The cast relies on the base Clone creating an instance of this same runtime type. As
            ' with any DataTable.Clone, the copy has the columns and constraints but none of the
            ' rows.
            Dim cln As _760_148DataTable = CType(MyBase.Clone, _760_148DataTable)
            cln.InitVars()
            Return cln
        End Function

#End Region

#Region " New / Add / Remove Row "

        ''' <summary>
        ''' The row is created with this table's columns but stays detached until Add_760_148Row
        ''' is called. Until then it is not checked against the KEYCAF key.
        ''' </summary>
        Public Function New_760_148Row() As _760_148Row
            Return CType(Me.NewRow, _760_148Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted. A later update
        ''' therefore sees no deletion for it. Use the row's Delete method when the removal must
        ''' be saved.
        ''' </summary>
        Public Sub Remove_760_148Row(ByVal row As _760_148Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks MaxLength and the KEYCAF key. A repeated or missing KEYCAF raises a
        ''' constraint exception and the row is not added.
        ''' </summary>
        Public Sub Add_760_148Row(ByVal row As _760_148Row)
            ' DataRowCollection.Add also throws ArgumentException when the row already belongs to
            ' this table or to another one.
            Me.Rows.Add(row)
        End Sub

#End Region

#Region " IEnumerable "

        ''' <summary>
        ''' Enumerates the raw Rows collection, so items come out typed as Object and need
        ''' casting to _760_148Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

#End Region

#Region " New Row "

        ''' <summary>
        ''' Makes NewRow return the typed row class. Item, FindByKey and New_760_148Row all cast
        ''' to _760_148Row and rely on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_148Row(builder)
        End Function

        ''' <summary>
        ''' Must name the same class that NewRowFromBuilder creates. ADO.NET uses it when it
        ''' builds row arrays for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_148Row)
        End Function


        ''' <summary>
        ''' Looks up the single row whose KEYCAF equals the argument and returns Nothing when
        ''' there is none. The lookup runs through the primary key set by the Uqc760_148
        ''' constraint. Removing that constraint makes Rows.Find throw instead.
        ''' </summary>
        Public Function FindByKey(ByVal KEYCAF As String) As _760_148Row
            ' The argument is wrapped in a one-element array because Find takes one value per
            ' primary-key column, and the key here consists of KEYCAF alone.
            Return CType(Me.Rows.Find(New Object() {KEYCAF}), _760_148Row)
        End Function

#End Region


    End Class

#End Region

#Region " _760_148Row "

    ''' <summary>
    ''' Typed row. Each property reads and writes bridator column through the base-class field
    ''' helpers. The setters for coded columns accept only the listed values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_148Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ' Member variables
        Private dt760_148 As _760_148DataTable

        ''' <summary>
        ''' The owning table is cached once. Every property reaches bridator column through this
        ''' field, so rows must be created by their own table.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' The builder ties the new row to the table whose NewRow call created it.
            MyBase.New(rb)
            ' Me.Table was set by the builder, so this cast throws InvalidCastException only when
            ' the owning table is not a _760_148DataTable.
            Me.dt760_148 = CType(Me.Table, _760_148DataTable)
        End Sub

#Region " Nullables "

#Region " FLAG Nullable "

        ''' <summary>
        ''' FLAG has no list check. The only limit is the one-character MaxLength, which ADO.NET
        ''' enforces when the value reaches the column.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                ' Passes the raw cell value, which is DBNull.Value for an empty cell, together
                ' with the column name to the base helper GetFieldString, which returns the
                ' string.
                Return GetFieldString(Me(dt760_148.FLAGColumn), dt760_148.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                ' Passes the cell, the new value and the column name to the base helper SetField.
                ' No check is made in this class before the call.
                Me.SetField(Me(dt760_148.FLAGColumn), Value, dt760_148.FLAGColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' KEYCAF is the primary key. Setting a value already used by another row in the table
        ''' raises a constraint exception.
        ''' </summary>
        Public Property KEYCAF() As System.String
            Get
                ' Same read path as every string property: the cell and the column name go to
                ' GetFieldString.
                Return GetFieldString(Me(dt760_148.KEYCAFColumn), dt760_148.KEYCAFColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                ' No check is made here before SetField. Duplicate and length errors come from
                ' ADO.NET itself.
                Me.SetField(Me(dt760_148.KEYCAFColumn), Value, dt760_148.KEYCAFColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' DatVar has no format check. Only its 6-character MaxLength limits the value.
        ''' </summary>
        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt760_148.DatVarColumn), dt760_148.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.DatVarColumn), Value, dt760_148.DatVarColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' OraVar has no format check. Only its 4-character MaxLength limits the value.
        ''' </summary>
        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt760_148.OraVarColumn), dt760_148.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.OraVarColumn), Value, dt760_148.OraVarColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The getter returns the stored code unchanged. Only the setter checks the code list.
        ''' </summary>
        Public Property TipoSog() As System.String
            Get
                Return GetFieldString(Me(dt760_148.TipoSogColumn), dt760_148.TipoSogColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)

                ' TipoSog accepts only the codes in this pipe-separated list. For any other
                ' value a message box is shown and the setter returns without writing. The
                ' column keeps bridator previous value and the caller gets no exception.
                If Value IsNot Nothing AndAlso Not "10|11|12|13".Split("|"c).Contains(Value.ToString()) Then
                    ' MsgBox opens a modal dialog from the data layer. The assignment does not
                    ' return until the user closes it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSog della tabella 760_148", Value.ToString()))
                Else
                    ' Reached for Nothing and for the four listed codes. For example, "11" is
                    ' written, while "1" or "14" stop at the message box above.
                    Me.SetField(Me(dt760_148.TipoSogColumn), Value, dt760_148.TipoSogColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 16-character MaxLength applies.
        ''' </summary>
        Public Property CodFisCaf() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CodFisCafColumn), dt760_148.CodFisCafColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CodFisCafColumn), Value, dt760_148.CodFisCafColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 40-character MaxLength applies.
        ''' </summary>
        Public Property NomeCaf() As System.String
            Get
                Return GetFieldString(Me(dt760_148.NomeCafColumn), dt760_148.NomeCafColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.NomeCafColumn), Value, dt760_148.NomeCafColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 5-character MaxLength applies.
        ''' </summary>
        Public Property NumAlbo() As System.String
            Get
                Return GetFieldString(Me(dt760_148.NumAlboColumn), dt760_148.NumAlboColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.NumAlboColumn), Value, dt760_148.NumAlboColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 4-character MaxLength applies.
        ''' </summary>
        Public Property CodComCaf() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CodComCafColumn), dt760_148.CodComCafColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CodComCafColumn), Value, dt760_148.CodComCafColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Int16 property. In Visual Basic, assigning Nothing to it yields 0, which the setter
        ''' accepts.
        ''' </summary>
        Public Property FisDiv() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_148.FisDivColumn), dt760_148.FisDivColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The Int16 value is compared through bridator text form; for example, 1 becomes
                ' "1". FisDiv accepts 0 or 1. Any other value only shows a message and leaves
                ' the column unchanged.
                If Not "0|1".Contains(Value.ToString()) Then
                    ' Reached for values such as 2, 10 or -1. For example, "10" is not a substring
                    ' of "0|1", so 10 is rejected.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FisDiv della tabella 760_148", Value.ToString()))
                Else
                    ' Only 0 and 1 arrive here, because those are the only whole numbers whose
                    ' text appears inside "0|1".
                    Me.SetField(Me(dt760_148.FisDivColumn), Value, dt760_148.FisDivColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' No list check. Only the one-character MaxLength applies.
        ''' </summary>
        Public Property Avviso() As System.String
            Get
                Return GetFieldString(Me(dt760_148.AvvisoColumn), dt760_148.AvvisoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.AvvisoColumn), Value, dt760_148.AvvisoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No list check. Only the one-character MaxLength applies.
        ''' </summary>
        Public Property AvvisoAltre() As System.String
            Get
                Return GetFieldString(Me(dt760_148.AvvisoAltreColumn), dt760_148.AvvisoAltreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.AvvisoAltreColumn), Value, dt760_148.AvvisoAltreColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 20-character MaxLength applies.
        ''' </summary>
        Public Property CognomeFor() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CognomeForColumn), dt760_148.CognomeForColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CognomeForColumn), Value, dt760_148.CognomeForColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 20-character MaxLength applies.
        ''' </summary>
        Public Property NomeFor() As System.String
            Get
                Return GetFieldString(Me(dt760_148.NomeForColumn), dt760_148.NomeForColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.NomeForColumn), Value, dt760_148.NomeForColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The check matches whole list entries exactly and is case-sensitive, so "M" or "00" is
        ''' rejected while "0" is written.
        ''' </summary>
        Public Property SessoFor() As System.String
            Get
                Return GetFieldString(Me(dt760_148.SessoForColumn), dt760_148.SessoForColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)

                ' The list starts with a single space, so a blank one-character value is
                ' accepted alongside 0 and 1. A rejected value shows a message and leaves the
                ' column unchanged.
                If Value IsNot Nothing AndAlso Not " |0|1".Split("|"c).Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoFor della tabella 760_148", Value.ToString()))
                Else
                    ' Nothing skips the check and reaches SetField directly.
                    Me.SetField(Me(dt760_148.SessoForColumn), Value, dt760_148.SessoForColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' Date text of up to 8 characters, with no date check in the setter.
        ''' </summary>
        Public Property DatNasFor() As System.String
            Get
                Return GetFieldString(Me(dt760_148.DatNasForColumn), dt760_148.DatNasForColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.DatNasForColumn), Value, dt760_148.DatNasForColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 4-character MaxLength applies.
        ''' </summary>
        Public Property CodComFor() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CodComForColumn), dt760_148.CodComForColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CodComForColumn), Value, dt760_148.CodComForColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 28-character MaxLength applies.
        ''' </summary>
        Public Property ComNasFor() As System.String
            Get
                Return GetFieldString(Me(dt760_148.ComNasForColumn), dt760_148.ComNasForColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.ComNasForColumn), Value, dt760_148.ComNasForColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 2-character MaxLength applies.
        ''' </summary>
        Public Property ProNasFor() As System.String
            Get
                Return GetFieldString(Me(dt760_148.ProNasForColumn), dt760_148.ProNasForColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.ProNasForColumn), Value, dt760_148.ProNasForColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 4-character MaxLength applies.
        ''' </summary>
        Public Property NumIdSede() As System.String
            Get
                Return GetFieldString(Me(dt760_148.NumIdSedeColumn), dt760_148.NumIdSedeColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.NumIdSedeColumn), Value, dt760_148.NumIdSedeColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Seven-character MaxLength, with no check in the setter.
        ''' </summary>
        Public Property NumPrgSede() As System.String
            Get
                Return GetFieldString(Me(dt760_148.NumPrgSedeColumn), dt760_148.NumPrgSedeColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.NumPrgSedeColumn), Value, dt760_148.NumPrgSedeColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Three-character MaxLength, so "1234" raises ArgumentException when it is written.
        ''' </summary>
        Public Property NumPrgSede2() As System.String
            Get
                Return GetFieldString(Me(dt760_148.NumPrgSede2Column), dt760_148.NumPrgSede2Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.NumPrgSede2Column), Value, dt760_148.NumPrgSede2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 28-character MaxLength applies.
        ''' </summary>
        Public Property ComCaf() As System.String
            Get
                Return GetFieldString(Me(dt760_148.ComCafColumn), dt760_148.ComCafColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.ComCafColumn), Value, dt760_148.ComCafColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 2-character MaxLength applies.
        ''' </summary>
        Public Property ProCaf() As System.String
            Get
                Return GetFieldString(Me(dt760_148.ProCafColumn), dt760_148.ProCafColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.ProCafColumn), Value, dt760_148.ProCafColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 35-character MaxLength applies.
        ''' </summary>
        Public Property IndCaf() As System.String
            Get
                Return GetFieldString(Me(dt760_148.IndCafColumn), dt760_148.IndCafColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.IndCafColumn), Value, dt760_148.IndCafColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 5-character MaxLength applies.
        ''' </summary>
        Public Property CapCaf() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CapCafColumn), dt760_148.CapCafColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CapCafColumn), Value, dt760_148.CapCafColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 4-character MaxLength applies.
        ''' </summary>
        Public Property PreTel() As System.String
            Get
                Return GetFieldString(Me(dt760_148.PreTelColumn), dt760_148.PreTelColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.PreTelColumn), Value, dt760_148.PreTelColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 10-character MaxLength applies.
        ''' </summary>
        Public Property NumTel() As System.String
            Get
                Return GetFieldString(Me(dt760_148.NumTelColumn), dt760_148.NumTelColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.NumTelColumn), Value, dt760_148.NumTelColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 4-character MaxLength applies.
        ''' </summary>
        Public Property PreFax() As System.String
            Get
                Return GetFieldString(Me(dt760_148.PreFaxColumn), dt760_148.PreFaxColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.PreFaxColumn), Value, dt760_148.PreFaxColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 10-character MaxLength applies.
        ''' </summary>
        Public Property NumFax() As System.String
            Get
                Return GetFieldString(Me(dt760_148.NumFaxColumn), dt760_148.NumFaxColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.NumFaxColumn), Value, dt760_148.NumFaxColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 4-character MaxLength applies.
        ''' </summary>
        Public Property CodComLeg() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CodComLegColumn), dt760_148.CodComLegColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CodComLegColumn), Value, dt760_148.CodComLegColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 28-character MaxLength applies.
        ''' </summary>
        Public Property ComLeg() As System.String
            Get
                Return GetFieldString(Me(dt760_148.ComLegColumn), dt760_148.ComLegColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.ComLegColumn), Value, dt760_148.ComLegColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 2-character MaxLength applies.
        ''' </summary>
        Public Property ProLeg() As System.String
            Get
                Return GetFieldString(Me(dt760_148.ProLegColumn), dt760_148.ProLegColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.ProLegColumn), Value, dt760_148.ProLegColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 35-character MaxLength applies.
        ''' </summary>
        Public Property IndLeg() As System.String
            Get
                Return GetFieldString(Me(dt760_148.IndLegColumn), dt760_148.IndLegColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.IndLegColumn), Value, dt760_148.IndLegColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 5-character MaxLength applies.
        ''' </summary>
        Public Property CapLeg() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CapLegColumn), dt760_148.CapLegColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CapLegColumn), Value, dt760_148.CapLegColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 4-character MaxLength applies.
        ''' </summary>
        Public Property PreTelLeg() As System.String
            Get
                Return GetFieldString(Me(dt760_148.PreTelLegColumn), dt760_148.PreTelLegColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.PreTelLegColumn), Value, dt760_148.PreTelLegColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 10-character MaxLength applies.
        ''' </summary>
        Public Property NumTelLeg() As System.String
            Get
                Return GetFieldString(Me(dt760_148.NumTelLegColumn), dt760_148.NumTelLegColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.NumTelLegColumn), Value, dt760_148.NumTelLegColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 4-character MaxLength applies.
        ''' </summary>
        Public Property PreFaxLeg() As System.String
            Get
                Return GetFieldString(Me(dt760_148.PreFaxLegColumn), dt760_148.PreFaxLegColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.PreFaxLegColumn), Value, dt760_148.PreFaxLegColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 10-character MaxLength applies.
        ''' </summary>
        Public Property NumFaxLeg() As System.String
            Get
                Return GetFieldString(Me(dt760_148.NumFaxLegColumn), dt760_148.NumFaxLegColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.NumFaxLegColumn), Value, dt760_148.NumFaxLegColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 16-character MaxLength applies.
        ''' </summary>
        Public Property CodFisDir() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CodFisDirColumn), dt760_148.CodFisDirColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CodFisDirColumn), Value, dt760_148.CodFisDirColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 20-character MaxLength applies.
        ''' </summary>
        Public Property CognomeDir() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CognomeDirColumn), dt760_148.CognomeDirColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CognomeDirColumn), Value, dt760_148.CognomeDirColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 20-character MaxLength applies.
        ''' </summary>
        Public Property NomeDir() As System.String
            Get
                Return GetFieldString(Me(dt760_148.NomeDirColumn), dt760_148.NomeDirColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.NomeDirColumn), Value, dt760_148.NomeDirColumn.ColumnName)
            End Set
        End Property


        Public Property SessoDir() As System.String
            Get
                Return GetFieldString(Me(dt760_148.SessoDirColumn), dt760_148.SessoDirColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)

                ' Same rule as SessoFor: a single space, 0 or 1. A rejected value shows a
                ' message and leaves the column unchanged.
                If Value IsNot Nothing AndAlso Not " |0|1".Split("|"c).Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoDir della tabella 760_148", Value.ToString()))
                Else
                    ' Nothing skips the check and reaches SetField directly, just as it does for
                    ' SessoFor.
                    Me.SetField(Me(dt760_148.SessoDirColumn), Value, dt760_148.SessoDirColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' Date text of up to 8 characters, with no date check in the setter.
        ''' </summary>
        Public Property DatNasDir() As System.String
            Get
                Return GetFieldString(Me(dt760_148.DatNasDirColumn), dt760_148.DatNasDirColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.DatNasDirColumn), Value, dt760_148.DatNasDirColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 4-character MaxLength applies.
        ''' </summary>
        Public Property CodComNas() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CodComNasColumn), dt760_148.CodComNasColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CodComNasColumn), Value, dt760_148.CodComNasColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 28-character MaxLength applies.
        ''' </summary>
        Public Property ComNasDir() As System.String
            Get
                Return GetFieldString(Me(dt760_148.ComNasDirColumn), dt760_148.ComNasDirColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.ComNasDirColumn), Value, dt760_148.ComNasDirColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 2-character MaxLength applies.
        ''' </summary>
        Public Property ProNasDir() As System.String
            Get
                Return GetFieldString(Me(dt760_148.ProNasDirColumn), dt760_148.ProNasDirColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.ProNasDirColumn), Value, dt760_148.ProNasDirColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 8-character MaxLength applies.
        ''' </summary>
        Public Property Titolo() As System.String
            Get
                Return GetFieldString(Me(dt760_148.TitoloColumn), dt760_148.TitoloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.TitoloColumn), Value, dt760_148.TitoloColumn.ColumnName)
            End Set
        End Property


        Public Property Firma() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_148.FirmaColumn), dt760_148.FirmaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Firma is the only signature flag here that also accepts 2. FirmaAltroInt and
                ' FirmaTrib accept only 0 and 1.
                If Not "0|1|2".Contains(Value.ToString()) Then
                    ' For example, 3 or 12 are rejected: neither "3" nor "12" appears as a
                    ' substring of "0|1|2".
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Firma della tabella 760_148", Value.ToString()))
                Else
                    ' Only 0, 1 and 2 arrive here.
                    Me.SetField(Me(dt760_148.FirmaColumn), Value, dt760_148.FirmaColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 16-character MaxLength applies.
        ''' </summary>
        Public Property CodFisAss() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CodFisAssColumn), dt760_148.CodFisAssColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CodFisAssColumn), Value, dt760_148.CodFisAssColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 20-character MaxLength applies.
        ''' </summary>
        Public Property CognomeAss() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CognomeAssColumn), dt760_148.CognomeAssColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CognomeAssColumn), Value, dt760_148.CognomeAssColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 20-character MaxLength applies.
        ''' </summary>
        Public Property NomeAss() As System.String
            Get
                Return GetFieldString(Me(dt760_148.NomeAssColumn), dt760_148.NomeAssColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.NomeAssColumn), Value, dt760_148.NomeAssColumn.ColumnName)
            End Set
        End Property


        Public Property SessoAss() As System.String
            Get
                Return GetFieldString(Me(dt760_148.SessoAssColumn), dt760_148.SessoAssColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)

                ' Same rule as SessoFor: a single space, 0 or 1. A rejected value shows a
                ' message and leaves the column unchanged.
                If Value IsNot Nothing AndAlso Not " |0|1".Split("|"c).Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoAss della tabella 760_148", Value.ToString()))
                Else
                    ' Nothing skips the check and reaches SetField directly.
                    Me.SetField(Me(dt760_148.SessoAssColumn), Value, dt760_148.SessoAssColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' Date text of up to 8 characters, with no date check in the setter.
        ''' </summary>
        Public Property DatNasAss() As System.String
            Get
                Return GetFieldString(Me(dt760_148.DatNasAssColumn), dt760_148.DatNasAssColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.DatNasAssColumn), Value, dt760_148.DatNasAssColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 4-character MaxLength applies.
        ''' </summary>
        Public Property CodComAss() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CodComAssColumn), dt760_148.CodComAssColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CodComAssColumn), Value, dt760_148.CodComAssColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 28-character MaxLength applies.
        ''' </summary>
        Public Property ComNasAss() As System.String
            Get
                Return GetFieldString(Me(dt760_148.ComNasAssColumn), dt760_148.ComNasAssColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.ComNasAssColumn), Value, dt760_148.ComNasAssColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 2-character MaxLength applies.
        ''' </summary>
        Public Property ProNasAss() As System.String
            Get
                Return GetFieldString(Me(dt760_148.ProNasAssColumn), dt760_148.ProNasAssColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.ProNasAssColumn), Value, dt760_148.ProNasAssColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Date text of up to 8 characters, with no date check in the setter.
        ''' </summary>
        Public Property DatConsegna() As System.String
            Get
                Return GetFieldString(Me(dt760_148.DatConsegnaColumn), dt760_148.DatConsegnaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.DatConsegnaColumn), Value, dt760_148.DatConsegnaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 8-character MaxLength applies.
        ''' </summary>
        Public Property TitoloAltroInt() As System.String
            Get
                Return GetFieldString(Me(dt760_148.TitoloAltroIntColumn), dt760_148.TitoloAltroIntColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.TitoloAltroIntColumn), Value, dt760_148.TitoloAltroIntColumn.ColumnName)
            End Set
        End Property


        Public Property FirmaAltroInt() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_148.FirmaAltroIntColumn), dt760_148.FirmaAltroIntColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Accepts 0 or 1. Any other value shows a message and leaves the column
                ' unchanged.
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaAltroInt della tabella 760_148", Value.ToString()))
                Else
                    ' Only 0 and 1 arrive here. A Nothing assignment becomes 0 in Visual Basic and
                    ' so is accepted.
                    Me.SetField(Me(dt760_148.FirmaAltroIntColumn), Value, dt760_148.FirmaAltroIntColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 16-character MaxLength applies.
        ''' </summary>
        Public Property CodFisTrib() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CodFisTribColumn), dt760_148.CodFisTribColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CodFisTribColumn), Value, dt760_148.CodFisTribColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 20-character MaxLength applies.
        ''' </summary>
        Public Property CognomeTrib() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CognomeTribColumn), dt760_148.CognomeTribColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CognomeTribColumn), Value, dt760_148.CognomeTribColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 20-character MaxLength applies.
        ''' </summary>
        Public Property NomeTrib() As System.String
            Get
                Return GetFieldString(Me(dt760_148.NomeTribColumn), dt760_148.NomeTribColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.NomeTribColumn), Value, dt760_148.NomeTribColumn.ColumnName)
            End Set
        End Property


        Public Property SessoTrib() As System.String
            Get
                Return GetFieldString(Me(dt760_148.SessoTribColumn), dt760_148.SessoTribColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)

                ' Same rule as SessoFor: a single space, 0 or 1. A rejected value shows a
                ' message and leaves the column unchanged.
                If Value IsNot Nothing AndAlso Not " |0|1".Split("|"c).Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoTrib della tabella 760_148", Value.ToString()))
                Else
                    ' Nothing skips the check and reaches SetField directly.
                    Me.SetField(Me(dt760_148.SessoTribColumn), Value, dt760_148.SessoTribColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' Date text of up to 8 characters, with no date check in the setter.
        ''' </summary>
        Public Property DatNasTrib() As System.String
            Get
                Return GetFieldString(Me(dt760_148.DatNasTribColumn), dt760_148.DatNasTribColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.DatNasTribColumn), Value, dt760_148.DatNasTribColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 4-character MaxLength applies.
        ''' </summary>
        Public Property CodComNasTrib() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CodComNasTribColumn), dt760_148.CodComNasTribColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CodComNasTribColumn), Value, dt760_148.CodComNasTribColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 28-character MaxLength applies.
        ''' </summary>
        Public Property ComNasTrib() As System.String
            Get
                Return GetFieldString(Me(dt760_148.ComNasTribColumn), dt760_148.ComNasTribColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.ComNasTribColumn), Value, dt760_148.ComNasTribColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 2-character MaxLength applies.
        ''' </summary>
        Public Property ProNasTrib() As System.String
            Get
                Return GetFieldString(Me(dt760_148.ProNasTribColumn), dt760_148.ProNasTribColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.ProNasTribColumn), Value, dt760_148.ProNasTribColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 8-character MaxLength applies.
        ''' </summary>
        Public Property TitoloTrib() As System.String
            Get
                Return GetFieldString(Me(dt760_148.TitoloTribColumn), dt760_148.TitoloTribColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.TitoloTribColumn), Value, dt760_148.TitoloTribColumn.ColumnName)
            End Set
        End Property


        Public Property FirmaTrib() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_148.FirmaTribColumn), dt760_148.FirmaTribColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Accepts 0 or 1. Any other value shows a message and leaves the column
                ' unchanged.
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaTrib della tabella 760_148", Value.ToString()))
                Else
                    ' Only 0 and 1 arrive here.
                    Me.SetField(Me(dt760_148.FirmaTribColumn), Value, dt760_148.FirmaTribColumn.ColumnName)
                End If
            End Set
        End Property


        Public Property TipoSogVisto() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_148.TipoSogVistoColumn), dt760_148.TipoSogVistoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Although TipoSog holds string codes, this column is Int16 and accepts only 0
                ' or 1. A rejected value shows a message and leaves the column unchanged.
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSogVisto della tabella 760_148", Value.ToString()))
                Else
                    ' Only 0 and 1 arrive here. For example, 10 gives "10", which is not inside
                    ' "0|1".
                    Me.SetField(Me(dt760_148.TipoSogVistoColumn), Value, dt760_148.TipoSogVistoColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 11-character MaxLength applies, so a 16-character code raises
        ''' ArgumentException.
        ''' </summary>
        Public Property CofFisVisto() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CofFisVistoColumn), dt760_148.CofFisVistoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CofFisVistoColumn), Value, dt760_148.CofFisVistoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 12-character MaxLength applies.
        ''' </summary>
        Public Property CodAnaInt() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CodAnaIntColumn), dt760_148.CodAnaIntColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CodAnaIntColumn), Value, dt760_148.CodAnaIntColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No list check. Only the one-character MaxLength applies.
        ''' </summary>
        Public Property NoGestAnag() As System.String
            Get
                Return GetFieldString(Me(dt760_148.NoGestAnagColumn), dt760_148.NoGestAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.NoGestAnagColumn), Value, dt760_148.NoGestAnagColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Eight-character text with no format check.
        ''' </summary>
        Public Property DatVarInt() As System.String
            Get
                Return GetFieldString(Me(dt760_148.DatVarIntColumn), dt760_148.DatVarIntColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.DatVarIntColumn), Value, dt760_148.DatVarIntColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Six-character text with no format check.
        ''' </summary>
        Public Property OraVarInt() As System.String
            Get
                Return GetFieldString(Me(dt760_148.OraVarIntColumn), dt760_148.OraVarIntColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.OraVarIntColumn), Value, dt760_148.OraVarIntColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No list check. Only the one-character MaxLength applies.
        ''' </summary>
        Public Property AnagVar() As System.String
            Get
                Return GetFieldString(Me(dt760_148.AnagVarColumn), dt760_148.AnagVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.AnagVarColumn), Value, dt760_148.AnagVarColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Eight-character text with no format check.
        ''' </summary>
        Public Property DatVarCaf() As System.String
            Get
                Return GetFieldString(Me(dt760_148.DatVarCafColumn), dt760_148.DatVarCafColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.DatVarCafColumn), Value, dt760_148.DatVarCafColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Six-character text with no format check.
        ''' </summary>
        Public Property OraVarCaf() As System.String
            Get
                Return GetFieldString(Me(dt760_148.OraVarCafColumn), dt760_148.OraVarCafColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.OraVarCafColumn), Value, dt760_148.OraVarCafColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 12-character MaxLength applies.
        ''' </summary>
        Public Property CodAnaCaf() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CodAnaCafColumn), dt760_148.CodAnaCafColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CodAnaCafColumn), Value, dt760_148.CodAnaCafColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 12-character MaxLength applies.
        ''' </summary>
        Public Property CodAnaConfor() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CodAnaConforColumn), dt760_148.CodAnaConforColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CodAnaConforColumn), Value, dt760_148.CodAnaConforColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No value check. Only the 12-character MaxLength applies.
        ''' </summary>
        Public Property CodAnaCertTrib() As System.String
            Get
                Return GetFieldString(Me(dt760_148.CodAnaCertTribColumn), dt760_148.CodAnaCertTribColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.CodAnaCertTribColumn), Value, dt760_148.CodAnaCertTribColumn.ColumnName)
            End Set
        End Property


        Public Property OpzStaImpTel() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_148.OpzStaImpTelColumn), dt760_148.OpzStaImpTelColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Accepts 0 or 1. Any other value shows a message and leaves the column
                ' unchanged.
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna OpzStaImpTel della tabella 760_148", Value.ToString()))
                Else
                    ' Only 0 and 1 arrive here.
                    Me.SetField(Me(dt760_148.OpzStaImpTelColumn), Value, dt760_148.OpzStaImpTelColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' No list check. Only the one-character MaxLength applies.
        ''' </summary>
        Public Property ProfesMin5AA() As System.String
            Get
                Return GetFieldString(Me(dt760_148.ProfesMin5AAColumn), dt760_148.ProfesMin5AAColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.ProfesMin5AAColumn), Value, dt760_148.ProfesMin5AAColumn.ColumnName)
            End Set
        End Property


        Public Property PercRiduzione() As System.Decimal
            Get
                ' The plain getter always passes False for the flag that the
                ' PercRiduzione(bolNegative) overload exposes.
                Return GetFieldDec(Me(dt760_148.PercRiduzioneColumn), dt760_148.PercRiduzioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                ' No range check, so any Decimal value is passed to SetField.
                Me.SetField(Me(dt760_148.PercRiduzioneColumn), Value, dt760_148.PercRiduzioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as PercRiduzione. The only difference is that the caller
        ''' chooses the flag passed to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property PercRiduzione(ByVal bolNegative As Boolean) As System.Decimal
            Get
                ' Same cell and column name as the plain getter. Only the third argument differs,
                ' and it is taken from the caller.
                Return GetFieldDec(Me(dt760_148.PercRiduzioneColumn), dt760_148.PercRiduzioneColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' No value check. Only the 40-character MaxLength applies.
        ''' </summary>
        Public Property RagSoc() As System.String
            Get
                Return GetFieldString(Me(dt760_148.RagSocColumn), dt760_148.RagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_148.RagSocColumn), Value, dt760_148.RagSocColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read through GetFieldInt. The column never allows DBNull, so a row that has been added
        ''' always holds a number here.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                ' The column is not in the unique key, so two rows can hold the same number if
                ' this setter assigns one.
                Return GetFieldInt(Me(dt760_148.Sys_IdentityColumn), dt760_148.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' A value written here replaces the number the auto-increment generated for
                ' the row.
                Me.SetField(Me(dt760_148.Sys_IdentityColumn), Value, dt760_148.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
#End Region



#End Region

    End Class

#End Region

#End Region

End Class
