' Defines a typed DataSet holding one table named 760_410, whose typed table class keeps a
' DataColumn field for each column and passes fixed storage settings to its DataTableBase parent.
' A new instance builds its table through InitClass. A deserialized instance instead rebuilds its
' structure from the XmlSchema entry, merges it in, and rebinds its fields through InitVars before
' the row data is read. The dataset's InitVars rebinds the typed table field and, through the
' table's own InitVars, the column fields, so it has to run whenever the Tables collection is
' rebuilt, as Clone and deserialization do. GetTabellaByType finds a table by its exact runtime
' type.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
    Public Partial Class ds760_410
    Inherits DataSetBase

#Region " Data tables "

    ''' <summary>
    ''' Cached reference to the typed table in Tables. InitClass or InitVars sets it, and it stays
    ''' Nothing after deserializing a schema that has no 760_410 table.
    ''' </summary>
    Private dt760_410 As _760_410DataTable

    ''' <summary>
    ''' Returns the cached field rather than searching Tables, so it is only as current as the last
    ''' InitClass or InitVars call. It can return Nothing after a deserialized schema without that
    ''' table.
    ''' </summary>
    Public ReadOnly Property _760_410() As _760_410DataTable
        Get
            Return dt760_410
        End Get
    End Property

#End Region

    Public Sub New()
        MyBase.New()

        ' On this path the structure is built entirely in code; no serialized schema is read.
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: structure comes first, from either the serialized schema or
    ''' InitClass, and the data comes last through GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        ' The branch below depends on whether a schema string was stored under XmlSchema.
        Dim schema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (schema Is Nothing) Then
            ' A scratch DataSet parses the schema so that its tables, name and constraint setting
            ' can be copied into this instance.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))

            ' The typed table takes only the parsed table's name; the Merge below, with
            ' MissingSchemaAction.Add, supplies the parsed columns. Creating the typed table first
            ' makes Merge fill this typed object instead of adding a plain DataTable under the
            ' same name.
            If Not (ds.Tables("760_410") Is Nothing) Then Me.Tables.Add(New _760_410DataTable(ds.Tables("760_410")))
            ' The name and constraint setting follow the parsed schema, not the fixed values
            ' InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False copies into this instance the tables and columns it
            ' lacks. Schema tables other than 760_410 arrive as plain DataTables, which
            ' GetTabellaByType can still find by their type. InitVars has to follow, because the
            ' column fields can only be bound once the columns exist.
            Me.Merge(ds, False, MissingSchemaAction.Add)

            'Imposto i riferimenti interni
            Me.InitVars()
        Else
            'e' uno schema compilato
            InitClass()
        End If
        ' Runs on both branches and last, so the serialized rows find their tables and columns
        ' already in place.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt760_410 and, through the table, its column fields after the Tables collection has
    ''' been built or replaced. The serialization constructor and Clone both rely on it.
    ''' </summary>
    Friend Sub InitVars()

        ' DirectCast gives Nothing when no table has this name, but throws if a table under this
        ' name is not a _760_410DataTable.
        Me.dt760_410 = DirectCast(Me.Tables("760_410"), _760_410DataTable)

        ' The guard skips column binding when the table is absent, so the typed property then
        ' returns Nothing.
        If Not (Me.dt760_410 Is Nothing) Then Me.dt760_410.InitVars()

    End Sub

    ''' <summary>
    ''' Structure for a freshly constructed dataset. The table's parameterless constructor supplies
    ''' the name 760_410, which must match the key that InitVars looks up.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_410"
        Me.EnforceConstraints = True

        ' The parameterless table constructor also sets the storage settings that DataTableBase
        ' receives.
        dt760_410 = New _760_410DataTable
        Me.Tables.Add(dt760_410)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property serialization. The table is
    ''' reached through the typed property, and bridator structure comes from InitClass or the
    ''' XmlSchema entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Keeps the Relations collection out of property serialization, in the same way
    ''' ShouldSerializeTables does for Tables.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and compares each table's exact runtime type with objtype, so a base
    ''' type such as DataTableBase matches nothing. It returns the first match, or Nothing if none
    ''' is found. For example, passing GetType(_760_410DataTable) returns the same object as the
    ''' _760_410 property.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each objtable As System.Data.DataTable In Me.Tables
            ' The cast succeeds for a matched type derived from DataTableBase. A match on a plain
            ' DataTable type, such as a table added by Merge, throws InvalidCastException.
            If Object.Equals(objtable.GetType, objtype) Then Return DirectCast(objtable, DataTableBase)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' MyBase.Clone produces a ds760_410 with the structure but no rows. InitVars then looks up the
    ''' table and columns in the clone's own collections, so the clone's typed property and column
    ''' fields refer to the objects Clone actually produced.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim objdataset As ds760_410 = DirectCast(MyBase.Clone, ds760_410)
        objdataset.InitVars()
        Return objdataset
    End Function


    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_410DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        '-------------------------------------------
        '-- Colonne della tabella custom
        '-------------------------------------------
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' Like dcFLAG, each field caches the column whose name is the field name without the dc
        ''' prefix. InitVars fills these fields, and a field stays Nothing when its column is
        ''' missing from the table.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcO1Opz1 As DataColumn
        Private dcO2Opz1 As DataColumn
        Private dcO2Rev2 As DataColumn
        Private dcO3Rin1 As DataColumn
        Private dcO3Rev2 As DataColumn
        Private dcO3Opz3 As DataColumn
        Private dcO3Rev4 As DataColumn
        Private dcO3Opz5 As DataColumn
        Private dcO3Rev6 As DataColumn
        Private dcO4Opz1 As DataColumn
        Private dcO4Rev2 As DataColumn
        Private dcO5Opz1 As DataColumn
        Private dcO5Rev2 As DataColumn
        Private dcO6Opz1 As DataColumn
        Private dcO6Rev2 As DataColumn
        Private dcO7Opz1 As DataColumn
        Private dcO7Rev2 As DataColumn
        Private dcO8Opz1 As DataColumn
        Private dcO8Rev2 As DataColumn
        Private dcO9Opz1 As DataColumn
        Private dcO9Opz2 As DataColumn
        Private dcO9Opz3 As DataColumn
        Private dcO9Rev4 As DataColumn
        Private dcO9Rev5 As DataColumn
        ''' <summary>
        ''' The O10 group has 28 columns with two-letter suffixes, and O11 uses the same suffix set.
        ''' O16 and O17 have 26 each, without Xi and Sm. Adding or removing a column means editing
        ''' both this list and InitVars.
        ''' </summary>
        Private dcO10OpzBe As DataColumn
        Private dcO10OpzDe As DataColumn
        Private dcO10OpzDk As DataColumn
        Private dcO10OpzEl As DataColumn
        Private dcO10OpzEs As DataColumn
        Private dcO10OpzFr As DataColumn
        Private dcO10OpzXi As DataColumn
        Private dcO10OpzIe As DataColumn
        Private dcO10OpzLu As DataColumn
        Private dcO10OpzNl As DataColumn
        Private dcO10OpzPt As DataColumn
        Private dcO10OpzSm As DataColumn
        Private dcO10OpzAt As DataColumn
        Private dcO10OpzFi As DataColumn
        Private dcO10OpzSe As DataColumn
        Private dcO10OpzCy As DataColumn
        Private dcO10OpzEe As DataColumn
        Private dcO10OpzLv As DataColumn
        Private dcO10OpzLt As DataColumn
        Private dcO10OpzMt As DataColumn
        Private dcO10OpzPl As DataColumn
        Private dcO10OpzCz As DataColumn
        Private dcO10OpzSk As DataColumn
        Private dcO10OpzSi As DataColumn
        Private dcO10OpzHu As DataColumn
        Private dcO10OpzBG As DataColumn
        Private dcO10OpzRO As DataColumn
        Private dcO10OpzHR As DataColumn
        Private dcO11RevBe As DataColumn
        Private dcO11RevDe As DataColumn
        Private dcO11RevDk As DataColumn
        Private dcO11RevEl As DataColumn
        Private dcO11RevEs As DataColumn
        Private dcO11RevFr As DataColumn
        Private dcO11RevXi As DataColumn
        Private dcO11RevIe As DataColumn
        Private dcO11RevLu As DataColumn
        Private dcO11RevNl As DataColumn
        Private dcO11RevPt As DataColumn
        Private dcO11RevSm As DataColumn
        Private dcO11RevAt As DataColumn
        Private dcO11RevFi As DataColumn
        Private dcO11RevSe As DataColumn
        ''' <summary>
        ''' The capitals differ from O10OpzCy. A DataColumnCollection name lookup falls back to a
        ''' case-insensitive match, so the field still binds as long as the column's letters agree.
        ''' </summary>
        Private dcO11RevCY As DataColumn
        Private dcO11RevEE As DataColumn
        Private dcO11RevLV As DataColumn
        Private dcO11RevLT As DataColumn
        Private dcO11RevMT As DataColumn
        Private dcO11RevPL As DataColumn
        Private dcO11RevCZ As DataColumn
        Private dcO11RevSK As DataColumn
        Private dcO11RevSI As DataColumn
        Private dcO11RevHU As DataColumn
        Private dcO11RevBG As DataColumn
        Private dcO11RevRO As DataColumn
        Private dcO11RevHR As DataColumn
        Private dcO12Opz1 As DataColumn
        Private dcO12Rev2 As DataColumn
        Private dcO13Opz1 As DataColumn
        Private dcO13Opz2 As DataColumn
        Private dcO13Rev3 As DataColumn
        Private dcO13Opz4 As DataColumn
        Private dcO14Opz1 As DataColumn
        Private dcO14Rev2 As DataColumn
        Private dcO15Opz1 As DataColumn
        Private dcO15Rev2 As DataColumn
        Private dcO16OpzBe As DataColumn
        Private dcO16OpzDe As DataColumn
        Private dcO16OpzDk As DataColumn
        Private dcO16OpzEl As DataColumn
        Private dcO16OpzEs As DataColumn
        Private dcO16OpzFr As DataColumn
        Private dcO16OpzIe As DataColumn
        Private dcO16OpzLu As DataColumn
        Private dcO16OpzNl As DataColumn
        Private dcO16OpzPt As DataColumn
        Private dcO16OpzAt As DataColumn
        Private dcO16OpzFi As DataColumn
        Private dcO16OpzSe As DataColumn
        Private dcO16OpzCy As DataColumn
        Private dcO16OpzEe As DataColumn
        Private dcO16OpzLv As DataColumn
        Private dcO16OpzLt As DataColumn
        Private dcO16OpzMt As DataColumn
        Private dcO16OpzPl As DataColumn
        Private dcO16OpzCz As DataColumn
        Private dcO16OpzSk As DataColumn
        Private dcO16OpzSi As DataColumn
        Private dcO16OpzHu As DataColumn
        Private dcO16OpzBG As DataColumn
        Private dcO16OpzRO As DataColumn
        Private dcO16OpzHR As DataColumn
        Private dcO17RevBe As DataColumn
        Private dcO17RevDe As DataColumn
        Private dcO17RevDk As DataColumn
        Private dcO17RevEl As DataColumn
        Private dcO17RevEs As DataColumn
        Private dcO17RevFr As DataColumn
        Private dcO17RevIe As DataColumn
        Private dcO17RevLu As DataColumn
        Private dcO17RevNl As DataColumn
        Private dcO17RevPt As DataColumn
        Private dcO17RevAt As DataColumn
        Private dcO17RevFi As DataColumn
        Private dcO17RevSe As DataColumn
        Private dcO17RevCy As DataColumn
        Private dcO17RevEe As DataColumn
        Private dcO17RevLv As DataColumn
        Private dcO17RevLt As DataColumn
        Private dcO17RevMt As DataColumn
        Private dcO17RevPl As DataColumn
        Private dcO17RevCz As DataColumn
        Private dcO17RevSk As DataColumn
        Private dcO17RevSi As DataColumn
        Private dcO17RevHu As DataColumn
        Private dcO17RevBG As DataColumn
        Private dcO17RevRO As DataColumn
        Private dcO17RevHR As DataColumn
        ''' <summary>
        ''' From O20 onward, each group mostly pairs an Opz1 column with a Rev2 column. O34 adds
        ''' Rev3, and O36 has Opz1 only.
        ''' </summary>
        Private dcO20Opz1 As DataColumn
        Private dcO20Rev2 As DataColumn
        Private dcO21Opz1 As DataColumn
        Private dcO21Rev2 As DataColumn
        Private dcO22Opz1 As DataColumn
        Private dcO22Rev2 As DataColumn
        Private dcO23Opz1 As DataColumn
        Private dcO23Rev2 As DataColumn
        Private dcO24Opz1 As DataColumn
        Private dcO24Rev2 As DataColumn
        Private dcO25Opz1 As DataColumn
        Private dcO25Rev2 As DataColumn
        Private dcO26Opz1 As DataColumn
        Private dcO26Rev2 As DataColumn
        Private dcO30Opz1 As DataColumn
        Private dcO30Rev2 As DataColumn
        Private dcO31Opz1 As DataColumn
        Private dcO31Rev2 As DataColumn
        Private dcO32Opz1 As DataColumn
        Private dcO32Rev2 As DataColumn
        Private dcO33Opz1 As DataColumn
        Private dcO33Rev2 As DataColumn
        Private dcO34Opz1 As DataColumn
        Private dcO34Rev2 As DataColumn
        Private dcO34Rev3 As DataColumn
        Private dcO35Opz1 As DataColumn
        Private dcO35Rev2 As DataColumn
        Private dcO36Opz1 As DataColumn
        Private dcO40Opz1 As DataColumn
        Private dcO40Rev2 As DataColumn
        Private dcO50Opz1 As DataColumn
        Private dcO50Rev2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' The dataset's InitClass calls this constructor. The fixed name 760_410 passed here is
        ''' the key that the dataset's InitVars and serialization constructor look up, so changing
        ''' it in only one place breaks those lookups.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_410")
            InitClass()
            'Nome del db logico
            Me.NomeDatabase = "BNSTUDIO-2023"
            'Year da utilizzare per db unico
            Me.YearForDbUnico = "2023"
            'Schema
            Me.Schema = ""
            '0 = non Prioritaria; n. elevato = Prioritaria
            Me.OrdineAggiornamento = 0
            'namespace programma
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' The serialization constructor calls this overload. It takes only the source table's
        ''' name, so the columns must be brought in afterwards, as the dataset does through Merge.
        ''' The storage settings below repeat those of the parameterless constructor and have to be
        ''' kept identical to them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            'Nome del db logico
            Me.NomeDatabase = "BNSTUDIO-2023"
            'Year da utilizzare per db unico
            Me.YearForDbUnico = "2023"
            'Schema
            Me.Schema = ""
            '0 = non Prioritaria; n. elevato = Prioritaria
            Me.OrdineAggiornamento = 0
            'namespace programma
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds each column field to the column of the same name. A name missing from the
        ''' table leaves bridator field Nothing rather than failing here. Call it only after the
        ''' columns exist.
        ''' </summary>
        Friend Sub InitVars()

            ' Each assignment is an independent name lookup, so the order of the assignments does
            ' not matter. A missing name does not stop the later fields from binding.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcO1Opz1 = Columns("O1Opz1")
            dcO2Opz1 = Columns("O2Opz1")
            dcO2Rev2 = Columns("O2Rev2")
            dcO3Rin1 = Columns("O3Rin1")
            dcO3Rev2 = Columns("O3Rev2")
            dcO3Opz3 = Columns("O3Opz3")
            dcO3Rev4 = Columns("O3Rev4")
            dcO3Opz5 = Columns("O3Opz5")
            dcO3Rev6 = Columns("O3Rev6")
            dcO4Opz1 = Columns("O4Opz1")
            dcO4Rev2 = Columns("O4Rev2")
            dcO5Opz1 = Columns("O5Opz1")
            dcO5Rev2 = Columns("O5Rev2")
            dcO6Opz1 = Columns("O6Opz1")
            dcO6Rev2 = Columns("O6Rev2")
            dcO7Opz1 = Columns("O7Opz1")
            dcO7Rev2 = Columns("O7Rev2")
            dcO8Opz1 = Columns("O8Opz1")
            dcO8Rev2 = Columns("O8Rev2")
            dcO9Opz1 = Columns("O9Opz1")
            dcO9Opz2 = Columns("O9Opz2")
            dcO9Opz3 = Columns("O9Opz3")
            dcO9Rev4 = Columns("O9Rev4")
            dcO9Rev5 = Columns("O9Rev5")
            ' If a schema lacks a column such as O10OpzXi, dcO10OpzXi stays Nothing until InitVars
            ' runs again after the column has been added.
            dcO10OpzBe = Columns("O10OpzBe")
            dcO10OpzDe = Columns("O10OpzDe")
            dcO10OpzDk = Columns("O10OpzDk")
            dcO10OpzEl = Columns("O10OpzEl")
            dcO10OpzEs = Columns("O10OpzEs")
            dcO10OpzFr = Columns("O10OpzFr")
            dcO10OpzXi = Columns("O10OpzXi")
            dcO10OpzIe = Columns("O10OpzIe")
            dcO10OpzLu = Columns("O10OpzLu")
            dcO10OpzNl = Columns("O10OpzNl")
            dcO10OpzPt = Columns("O10OpzPt")
            dcO10OpzSm = Columns("O10OpzSm")
            dcO10OpzAt = Columns("O10OpzAt")
            dcO10OpzFi = Columns("O10OpzFi")
            dcO10OpzSe = Columns("O10OpzSe")
            dcO10OpzCy = Columns("O10OpzCy")
            dcO10OpzEe = Columns("O10OpzEe")
            dcO10OpzLv = Columns("O10OpzLv")
            dcO10OpzLt = Columns("O10OpzLt")
            dcO10OpzMt = Columns("O10OpzMt")
            dcO10OpzPl = Columns("O10OpzPl")
            dcO10OpzCz = Columns("O10OpzCz")
            dcO10OpzSk = Columns("O10OpzSk")
            dcO10OpzSi = Columns("O10OpzSi")
            dcO10OpzHu = Columns("O10OpzHu")
            dcO10OpzBG = Columns("O10OpzBG")
            dcO10OpzRO = Columns("O10OpzRO")
            dcO10OpzHR = Columns("O10OpzHR")
            dcO11RevBe = Columns("O11RevBe")
            dcO11RevDe = Columns("O11RevDe")
            dcO11RevDk = Columns("O11RevDk")
            dcO11RevEl = Columns("O11RevEl")
            dcO11RevEs = Columns("O11RevEs")
            dcO11RevFr = Columns("O11RevFr")
            dcO11RevXi = Columns("O11RevXi")
            dcO11RevIe = Columns("O11RevIe")
            dcO11RevLu = Columns("O11RevLu")
            dcO11RevNl = Columns("O11RevNl")
            dcO11RevPt = Columns("O11RevPt")
            dcO11RevSm = Columns("O11RevSm")
            dcO11RevAt = Columns("O11RevAt")
            dcO11RevFi = Columns("O11RevFi")
            dcO11RevSe = Columns("O11RevSe")
            dcO11RevCY = Columns("O11RevCY")
            dcO11RevEE = Columns("O11RevEE")
            dcO11RevLV = Columns("O11RevLV")
            dcO11RevLT = Columns("O11RevLT")
            dcO11RevMT = Columns("O11RevMT")
            dcO11RevPL = Columns("O11RevPL")
            dcO11RevCZ = Columns("O11RevCZ")
            dcO11RevSK = Columns("O11RevSK")
            dcO11RevSI = Columns("O11RevSI")
            dcO11RevHU = Columns("O11RevHU")
            dcO11RevBG = Columns("O11RevBG")
            dcO11RevRO = Columns("O11RevRO")
            dcO11RevHR = Columns("O11RevHR")
            dcO12Opz1 = Columns("O12Opz1")
            dcO12Rev2 = Columns("O12Rev2")
            dcO13Opz1 = Columns("O13Opz1")
            dcO13Opz2 = Columns("O13Opz2")
            dcO13Rev3 = Columns("O13Rev3")
            dcO13Opz4 = Columns("O13Opz4")
            dcO14Opz1 = Columns("O14Opz1")
            dcO14Rev2 = Columns("O14Rev2")
            dcO15Opz1 = Columns("O15Opz1")
            dcO15Rev2 = Columns("O15Rev2")
            dcO16OpzBe = Columns("O16OpzBe")
            dcO16OpzDe = Columns("O16OpzDe")
            dcO16OpzDk = Columns("O16OpzDk")
            dcO16OpzEl = Columns("O16OpzEl")
            dcO16OpzEs = Columns("O16OpzEs")
            dcO16OpzFr = Columns("O16OpzFr")
            dcO16OpzIe = Columns("O16OpzIe")
            dcO16OpzLu = Columns("O16OpzLu")
            dcO16OpzNl = Columns("O16OpzNl")
            dcO16OpzPt = Columns("O16OpzPt")
            dcO16OpzAt = Columns("O16OpzAt")
            dcO16OpzFi = Columns("O16OpzFi")
            dcO16OpzSe = Columns("O16OpzSe")
            dcO16OpzCy = Columns("O16OpzCy")
            dcO16OpzEe = Columns("O16OpzEe")
            dcO16OpzLv = Columns("O16OpzLv")
            dcO16OpzLt = Columns("O16OpzLt")
            dcO16OpzMt = Columns("O16OpzMt")
            dcO16OpzPl = Columns("O16OpzPl")
            dcO16OpzCz = Columns("O16OpzCz")
            dcO16OpzSk = Columns("O16OpzSk")
            dcO16OpzSi = Columns("O16OpzSi")
            dcO16OpzHu = Columns("O16OpzHu")
            dcO16OpzBG = Columns("O16OpzBG")
            dcO16OpzRO = Columns("O16OpzRO")
            dcO16OpzHR = Columns("O16OpzHR")
            dcO17RevBe = Columns("O17RevBe")
            dcO17RevDe = Columns("O17RevDe")
            dcO17RevDk = Columns("O17RevDk")
            dcO17RevEl = Columns("O17RevEl")
            dcO17RevEs = Columns("O17RevEs")
            dcO17RevFr = Columns("O17RevFr")
            dcO17RevIe = Columns("O17RevIe")
            dcO17RevLu = Columns("O17RevLu")
            dcO17RevNl = Columns("O17RevNl")
            dcO17RevPt = Columns("O17RevPt")
            dcO17RevAt = Columns("O17RevAt")
            dcO17RevFi = Columns("O17RevFi")
            dcO17RevSe = Columns("O17RevSe")
            dcO17RevCy = Columns("O17RevCy")
            dcO17RevEe = Columns("O17RevEe")
            dcO17RevLv = Columns("O17RevLv")
            dcO17RevLt = Columns("O17RevLt")
            dcO17RevMt = Columns("O17RevMt")
            dcO17RevPl = Columns("O17RevPl")
            dcO17RevCz = Columns("O17RevCz")
            dcO17RevSk = Columns("O17RevSk")
            dcO17RevSi = Columns("O17RevSi")
            dcO17RevHu = Columns("O17RevHu")
            dcO17RevBG = Columns("O17RevBG")
            dcO17RevRO = Columns("O17RevRO")
            dcO17RevHR = Columns("O17RevHR")
            dcO20Opz1 = Columns("O20Opz1")
            dcO20Rev2 = Columns("O20Rev2")
            dcO21Opz1 = Columns("O21Opz1")
            dcO21Rev2 = Columns("O21Rev2")
            dcO22Opz1 = Columns("O22Opz1")
            dcO22Rev2 = Columns("O22Rev2")
            dcO23Opz1 = Columns("O23Opz1")
            dcO23Rev2 = Columns("O23Rev2")
            dcO24Opz1 = Columns("O24Opz1")
            dcO24Rev2 = Columns("O24Rev2")
            dcO25Opz1 = Columns("O25Opz1")
            dcO25Rev2 = Columns("O25Rev2")
            dcO26Opz1 = Columns("O26Opz1")
            dcO26Rev2 = Columns("O26Rev2")
            dcO30Opz1 = Columns("O30Opz1")
            dcO30Rev2 = Columns("O30Rev2")
            dcO31Opz1 = Columns("O31Opz1")
            dcO31Rev2 = Columns("O31Rev2")
            dcO32Opz1 = Columns("O32Opz1")
            dcO32Rev2 = Columns("O32Rev2")
            dcO33Opz1 = Columns("O33Opz1")
            dcO33Rev2 = Columns("O33Rev2")
            dcO34Opz1 = Columns("O34Opz1")
            dcO34Rev2 = Columns("O34Rev2")
            dcO34Rev3 = Columns("O34Rev3")
            dcO35Opz1 = Columns("O35Opz1")
            dcO35Rev2 = Columns("O35Rev2")
            dcO36Opz1 = Columns("O36Opz1")
            dcO40Opz1 = Columns("O40Opz1")
            dcO40Rev2 = Columns("O40Rev2")
            dcO50Opz1 = Columns("O50Opz1")
            dcO50Rev2 = Columns("O50Rev2")
            ' The Sys_ columns are bound the same way as the others. Running InitVars again after
            ' columns are added or replaced is what keeps these cached references current.
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

    End Class

End Class
