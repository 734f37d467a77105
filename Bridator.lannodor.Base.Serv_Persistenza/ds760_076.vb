' Defines a typed ADO.NET DataSet with one table, 760_076. Its typed table class creates forty-one
' columns and a five-column primary key. Its typed row class exposes each column as a property
' that reads through GetFieldString, GetFieldShort, GetFieldlong or GetFieldInt and writes through
' SetField. The dataset builds its structure in one of two ways: directly through InitClass, or,
' when deserialized with a schema, by reading that schema into a scratch DataSet and merging it
' into a typed table added beforehand. On either path, the cached table field and column fields
' must be bound before any typed property is used.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's code. Serializable, together with
''' the protected constructor that takes SerializationInfo and StreamingContext, lets the dataset go
''' through runtime serialization.
''' </summary>
<DebuggerStepThrough()> _
<Serializable()> _
Public Class ds760_076
    Inherits DataSetBase

    ''' <summary>
    ''' Points at the typed table held in Tables. InitClass sets it when the table is built here,
    ''' and InitVars sets it after deserialization or Clone. It stays Nothing if a deserialized
    ''' schema had no 760_076 table.
    ''' </summary>
    Private dt760_076 As _760_076DataTable

    ''' <summary>
    ''' The parameterless path builds the full structure from scratch through InitClass, so the
    ''' dataset comes out with its table, columns and key constraint ready.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Runtime serialization calls this constructor. GetValue throws a SerializationException if
    ''' the info holds no "XmlSchema" entry, so this constructor depends on the serializing side
    ''' having written that entry, even if its value is Nothing.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        ' With a schema present, the structure comes from that schema. Without one, the second
        ' branch builds the default structure so that GetSerializationData below always finds a
        ' table to work on.
        If Not strSchema Is Nothing Then
            ' The scratch DataSet reads only the schema, so at this point it holds tables, columns
            ' and constraints but no rows.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only this table becomes a typed table. It is created from bridator name alone and
            ' gets bridator columns from the Merge below. It has to be added before the Merge so
            ' the merge fills this typed instance instead of adding a plain table of the same
            ' name.
            If Not ds.Tables("760_076") Is Nothing Then Me.Tables.Add(New _760_076DataTable(ds.Tables("760_076")))
            ' The name and the constraint setting are copied from the schema rather than taken
            ' from InitClass, so a serialized dataset keeps the values it was saved with.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, the merge adds to this
            ' dataset every column, table and constraint of the schema that is not already here.
            ' Any table other than 760_076 arrives as a plain DataTable, and GetTabellaByType can
            ' match it only by its exact runtime type.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' InitVars must follow the Merge, because only then do the typed table and its columns
            ' exist to be bound by name.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs on both branches and only after the structure is in place, so whatever it reads
        ' from the serialized data lands in the tables built above.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field, and through it the table's column fields, by name. Both the
    ''' deserialization constructor and Clone call it after the structure has been built without
    ''' InitClass.
    ''' </summary>
    Friend Sub InitVars()
        ' If no table named 760_076 exists, CType of Nothing gives Nothing and the typed table
        ' step below is skipped. If a table with that name exists but is a plain DataTable, this
        ' cast throws InvalidCastException.
        Me.dt760_076 = CType(Me.Tables("760_076"), _760_076DataTable)
        If Not dt760_076 Is Nothing Then Me.dt760_076.InitVars()

    End Sub

    ''' <summary>
    ''' Builds the default structure. The table's constructor creates all its columns and the key
    ''' constraint before the table joins Tables.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_076"
        ' With EnforceConstraints True, the unique constraint on the table is checked on each row
        ' add or key change. A duplicate key then raises a ConstraintException instead of being
        ' stored.
        Me.EnforceConstraints = True

        Me.dt760_076 = New _760_076DataTable()
        Me.Tables.Add(Me.dt760_076)
    End Sub

    ''' <summary>
    ''' The framework consults these two functions when deciding whether to persist the Tables and
    ''' Relations properties. Returning False leaves the structure to the constructors above.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type is exactly objtype. It
    ''' returns Nothing when none matches.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim t As Data.DataTable
        For Each t In Tables
            ' Equals compares exact types, so a base type does not match a derived one. For
            ' example, passing GetType(DataTableBase) finds nothing here, because the table's
            ' runtime type is _760_076DataTable. If objtype matches a table that does not derive
            ' from DataTableBase, the CType below throws InvalidCastException.
            If t.GetType.Equals(objtype) Then
                Return CType(t, DataTableBase)
            End If
        Next t

        Return Nothing

    End Function


    ''' <summary>
    ''' Returns the cached typed table without a lookup. It is Nothing only when the deserialized
    ''' schema had no such table.
    ''' </summary>
    Public ReadOnly Property _760_076() As _760_076DataTable
        Get
            Return dt760_076
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies structure without rows. InitVars then rebinds the typed table
    ''' field and bridator column fields by name on the copy.
    ''' </summary>
    Public Overrides Function Clone() As Data.DataSet
        ' DirectCast needs the base Clone to return an instance of this same class. If it returns
        ' any other type, an InvalidCastException is thrown here.
        Dim cln As ds760_076 = DirectCast(MyBase.Clone(), ds760_076)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for 760_076. A column field is bound in one of two ways: by InitClass when the
    ''' table is created here, or by InitVars when the table only received its name and got its
    ''' columns through a Merge or a Clone. The column properties, the row factory overrides and
    ''' FindByKey all rely on those fields and on the primary key set by the constraint in
    ''' InitClass.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_076DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached references to this table's own DataColumn objects, one per column. The row
        ''' properties index rows through them, so they must point at columns that belong to this
        ''' table instance, which is why Clone and the deserialization path rebind them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcS150Anno As DataColumn
        Private dcS150Tipo As DataColumn
        Private dcS150CodFis As DataColumn
        Private dcS150ImpSpesa As DataColumn
        Private dcS150SpesaSost As DataColumn
        Private dcS150Detrazione As DataColumn
        Private dcS150Rata As DataColumn
        Private dcS150ImpRata As DataColumn
        Private dcS150OrdImm As DataColumn
        Private dcIdImmobile As DataColumn
        Private dcIdFabbricato As DataColumn
        Private dcS153Condominio As DataColumn
        Private dcS153CodCom As DataColumn
        Private dcS153FlagLoc As DataColumn
        Private dcS153TU As DataColumn
        Private dcS153SezUrb As DataColumn
        Private dcS153Foglio As DataColumn
        Private dcS153Part1 As DataColumn
        Private dcS153Part2 As DataColumn
        Private dcS153Sub As DataColumn
        Private dcS155Condominio As DataColumn
        Private dcS155Data As DataColumn
        Private dcS155Serie As DataColumn
        Private dcS155Numero As DataColumn
        Private dcS155Sottonumero As DataColumn
        Private dcS155CodUff_Acc As DataColumn
        Private dcS155Data_Acc As DataColumn
        Private dcS155Numero_Acc As DataColumn
        Private dcS155ProFis_Acc As DataColumn
        Private dcS150NoConvRate As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Used by the dataset's InitClass. It sets the table name passed to the base class,
        ''' creates the columns and constraint, and then sets the base class settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_076")
            InitClass()
            ' These five base class settings are repeated in the constructor that takes a
            ' DataTable, and the two lists must be kept in step.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the name of the given table is used. Bridator columns, key and auto-increment
        ''' settings are not copied here but arrive through the dataset Merge. InitVars must run
        ''' afterwards before any column property or row property is used. The five settings
        ''' below must stay identical to those in the other constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Each column is looked up by name. A name missing from the table leaves bridator field
        ''' Nothing, and the matching row property then fails when it indexes the row with
        ''' Nothing.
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
            Me.dcS150Anno = MyBase.Columns("S150Anno")
            Me.dcS150Tipo = MyBase.Columns("S150Tipo")
            Me.dcS150CodFis = MyBase.Columns("S150CodFis")
            Me.dcS150ImpSpesa = MyBase.Columns("S150ImpSpesa")
            Me.dcS150SpesaSost = MyBase.Columns("S150SpesaSost")
            Me.dcS150Detrazione = MyBase.Columns("S150Detrazione")
            Me.dcS150Rata = MyBase.Columns("S150Rata")
            Me.dcS150ImpRata = MyBase.Columns("S150ImpRata")
            Me.dcS150OrdImm = MyBase.Columns("S150OrdImm")
            Me.dcIdImmobile = MyBase.Columns("IdImmobile")
            Me.dcIdFabbricato = MyBase.Columns("IdFabbricato")
            Me.dcS153Condominio = MyBase.Columns("S153Condominio")
            Me.dcS153CodCom = MyBase.Columns("S153CodCom")
            Me.dcS153FlagLoc = MyBase.Columns("S153FlagLoc")
            Me.dcS153TU = MyBase.Columns("S153TU")
            Me.dcS153SezUrb = MyBase.Columns("S153SezUrb")
            Me.dcS153Foglio = MyBase.Columns("S153Foglio")
            Me.dcS153Part1 = MyBase.Columns("S153Part1")
            Me.dcS153Part2 = MyBase.Columns("S153Part2")
            Me.dcS153Sub = MyBase.Columns("S153Sub")
            Me.dcS155Condominio = MyBase.Columns("S155Condominio")
            Me.dcS155Data = MyBase.Columns("S155Data")
            Me.dcS155Serie = MyBase.Columns("S155Serie")
            Me.dcS155Numero = MyBase.Columns("S155Numero")
            Me.dcS155Sottonumero = MyBase.Columns("S155Sottonumero")
            Me.dcS155CodUff_Acc = MyBase.Columns("S155CodUff_Acc")
            Me.dcS155Data_Acc = MyBase.Columns("S155Data_Acc")
            Me.dcS155Numero_Acc = MyBase.Columns("S155Numero_Acc")
            Me.dcS155ProFis_Acc = MyBase.Columns("S155ProFis_Acc")
            Me.dcS150NoConvRate = MyBase.Columns("S150NoConvRate")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Creates every column in a fixed order and adds each one as soon as it is configured, so
        ''' the column order in the table follows this method. All columns use MappingType.Element,
        ''' so each value is written as a child element in XML.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on string columns. Storing a longer value raises an
            ' ArgumentException; for example, a two-character string in FLAG fails because the
            ' limit is 1.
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
            ' The "PK" extended property is metadata kept for other code to read, and it does not
            ' create a key by itself. It is set only on the three Chiave columns, while the real
            ' key built at the end of this method also includes Sys_NumArc and Sys_Identity.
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
            ' Int16 columns hold values from -32768 to 32767. A setter whose Short value passes
            ' validation cannot overflow the column.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcS150Anno = New DataColumn("S150Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS150Anno.MaxLength = 4
            MyBase.Columns.Add(Me.dcS150Anno)
            Me.dcS150Tipo = New DataColumn("S150Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS150Tipo)
            Me.dcS150CodFis = New DataColumn("S150CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS150CodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcS150CodFis)
            ' The amount columns use Int64. Their row properties have a second read-only overload
            ' that passes a bolNegative flag to GetFieldlong instead of False.
            Me.dcS150ImpSpesa = New DataColumn("S150ImpSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS150ImpSpesa)
            Me.dcS150SpesaSost = New DataColumn("S150SpesaSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS150SpesaSost)
            Me.dcS150Detrazione = New DataColumn("S150Detrazione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS150Detrazione)
            Me.dcS150Rata = New DataColumn("S150Rata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS150Rata)
            Me.dcS150ImpRata = New DataColumn("S150ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS150ImpRata)
            Me.dcS150OrdImm = New DataColumn("S150OrdImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS150OrdImm)
            Me.dcIdImmobile = New DataColumn("IdImmobile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIdImmobile)
            Me.dcIdFabbricato = New DataColumn("IdFabbricato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IdFabbricato is the widest string column here, with a limit of 47 characters.
            Me.dcIdFabbricato.MaxLength = 47
            MyBase.Columns.Add(Me.dcIdFabbricato)
            Me.dcS153Condominio = New DataColumn("S153Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS153Condominio.MaxLength = 1
            MyBase.Columns.Add(Me.dcS153Condominio)
            Me.dcS153CodCom = New DataColumn("S153CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS153CodCom.MaxLength = 4
            MyBase.Columns.Add(Me.dcS153CodCom)
            Me.dcS153FlagLoc = New DataColumn("S153FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS153FlagLoc.MaxLength = 1
            MyBase.Columns.Add(Me.dcS153FlagLoc)
            Me.dcS153TU = New DataColumn("S153TU", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS153TU)
            Me.dcS153SezUrb = New DataColumn("S153SezUrb", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS153SezUrb.MaxLength = 3
            MyBase.Columns.Add(Me.dcS153SezUrb)
            Me.dcS153Foglio = New DataColumn("S153Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS153Foglio.MaxLength = 5
            MyBase.Columns.Add(Me.dcS153Foglio)
            Me.dcS153Part1 = New DataColumn("S153Part1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS153Part1.MaxLength = 5
            MyBase.Columns.Add(Me.dcS153Part1)
            Me.dcS153Part2 = New DataColumn("S153Part2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS153Part2.MaxLength = 4
            MyBase.Columns.Add(Me.dcS153Part2)
            Me.dcS153Sub = New DataColumn("S153Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS153Sub.MaxLength = 4
            MyBase.Columns.Add(Me.dcS153Sub)
            Me.dcS155Condominio = New DataColumn("S155Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS155Condominio.MaxLength = 1
            MyBase.Columns.Add(Me.dcS155Condominio)
            Me.dcS155Data = New DataColumn("S155Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS155Data.MaxLength = 8
            MyBase.Columns.Add(Me.dcS155Data)
            Me.dcS155Serie = New DataColumn("S155Serie", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS155Serie)
            Me.dcS155Numero = New DataColumn("S155Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS155Numero.MaxLength = 6
            MyBase.Columns.Add(Me.dcS155Numero)
            Me.dcS155Sottonumero = New DataColumn("S155Sottonumero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS155Sottonumero.MaxLength = 3
            MyBase.Columns.Add(Me.dcS155Sottonumero)
            Me.dcS155CodUff_Acc = New DataColumn("S155CodUff_Acc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS155CodUff_Acc.MaxLength = 3
            MyBase.Columns.Add(Me.dcS155CodUff_Acc)
            Me.dcS155Data_Acc = New DataColumn("S155Data_Acc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS155Data_Acc.MaxLength = 8
            MyBase.Columns.Add(Me.dcS155Data_Acc)
            Me.dcS155Numero_Acc = New DataColumn("S155Numero_Acc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS155Numero_Acc.MaxLength = 9
            MyBase.Columns.Add(Me.dcS155Numero_Acc)
            Me.dcS155ProFis_Acc = New DataColumn("S155ProFis_Acc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS155ProFis_Acc.MaxLength = 2
            MyBase.Columns.Add(Me.dcS155ProFis_Acc)
            Me.dcS150NoConvRate = New DataColumn("S150NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS150NoConvRate.MaxLength = 1
            MyBase.Columns.Add(Me.dcS150NoConvRate)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity numbers new rows by itself, starting at 1 and rising by 1 for each new
            ' row in this table, for example 1, 2, 3. Because AllowDBNull is False, a row with no
            ' value there cannot be added.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic is not auto-filled and does not allow nulls, so callers must set it
            ' before Add_760_076Row. Otherwise, adding the row raises a NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' Passing True makes this unique constraint the table's primary key, in the column
            ' order listed. That key lets Rows.Find in FindByKey work and makes every one of the
            ' five columns non-nullable. The order here must match the argument order of
            ' FindByKey.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_076", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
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

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property S150AnnoColumn() As DataColumn
            Get
                Return Me.dcS150Anno
            End Get
        End Property

        Public ReadOnly Property S150TipoColumn() As DataColumn
            Get
                Return Me.dcS150Tipo
            End Get
        End Property

        Public ReadOnly Property S150CodFisColumn() As DataColumn
            Get
                Return Me.dcS150CodFis
            End Get
        End Property

        Public ReadOnly Property S150ImpSpesaColumn() As DataColumn
            Get
                Return Me.dcS150ImpSpesa
            End Get
        End Property

        Public ReadOnly Property S150SpesaSostColumn() As DataColumn
            Get
                Return Me.dcS150SpesaSost
            End Get
        End Property

        Public ReadOnly Property S150DetrazioneColumn() As DataColumn
            Get
                Return Me.dcS150Detrazione
            End Get
        End Property

        Public ReadOnly Property S150RataColumn() As DataColumn
            Get
                Return Me.dcS150Rata
            End Get
        End Property

        Public ReadOnly Property S150ImpRataColumn() As DataColumn
            Get
                Return Me.dcS150ImpRata
            End Get
        End Property

        Public ReadOnly Property S150OrdImmColumn() As DataColumn
            Get
                Return Me.dcS150OrdImm
            End Get
        End Property

        Public ReadOnly Property IdImmobileColumn() As DataColumn
            Get
                Return Me.dcIdImmobile
            End Get
        End Property

        Public ReadOnly Property IdFabbricatoColumn() As DataColumn
            Get
                Return Me.dcIdFabbricato
            End Get
        End Property

        Public ReadOnly Property S153CondominioColumn() As DataColumn
            Get
                Return Me.dcS153Condominio
            End Get
        End Property

        Public ReadOnly Property S153CodComColumn() As DataColumn
            Get
                Return Me.dcS153CodCom
            End Get
        End Property

        Public ReadOnly Property S153FlagLocColumn() As DataColumn
            Get
                Return Me.dcS153FlagLoc
            End Get
        End Property

        Public ReadOnly Property S153TUColumn() As DataColumn
            Get
                Return Me.dcS153TU
            End Get
        End Property

        Public ReadOnly Property S153SezUrbColumn() As DataColumn
            Get
                Return Me.dcS153SezUrb
            End Get
        End Property

        Public ReadOnly Property S153FoglioColumn() As DataColumn
            Get
                Return Me.dcS153Foglio
            End Get
        End Property

        Public ReadOnly Property S153Part1Column() As DataColumn
            Get
                Return Me.dcS153Part1
            End Get
        End Property

        Public ReadOnly Property S153Part2Column() As DataColumn
            Get
                Return Me.dcS153Part2
            End Get
        End Property

        Public ReadOnly Property S153SubColumn() As DataColumn
            Get
                Return Me.dcS153Sub
            End Get
        End Property

        Public ReadOnly Property S155CondominioColumn() As DataColumn
            Get
                Return Me.dcS155Condominio
            End Get
        End Property

        Public ReadOnly Property S155DataColumn() As DataColumn
            Get
                Return Me.dcS155Data
            End Get
        End Property

        Public ReadOnly Property S155SerieColumn() As DataColumn
            Get
                Return Me.dcS155Serie
            End Get
        End Property

        Public ReadOnly Property S155NumeroColumn() As DataColumn
            Get
                Return Me.dcS155Numero
            End Get
        End Property

        Public ReadOnly Property S155SottonumeroColumn() As DataColumn
            Get
                Return Me.dcS155Sottonumero
            End Get
        End Property

        Public ReadOnly Property S155CodUff_AccColumn() As DataColumn
            Get
                Return Me.dcS155CodUff_Acc
            End Get
        End Property

        Public ReadOnly Property S155Data_AccColumn() As DataColumn
            Get
                Return Me.dcS155Data_Acc
            End Get
        End Property

        Public ReadOnly Property S155Numero_AccColumn() As DataColumn
            Get
                Return Me.dcS155Numero_Acc
            End Get
        End Property

        Public ReadOnly Property S155ProFis_AccColumn() As DataColumn
            Get
                Return Me.dcS155ProFis_Acc
            End Get
        End Property

        Public ReadOnly Property S150NoConvRateColumn() As DataColumn
            Get
                Return Me.dcS150NoConvRate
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
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position. An index outside 0 to Count minus 1 raises an exception. The
        ''' cast succeeds because NewRowFromBuilder creates every row of this table as _760_076Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_076Row
            Get
                Return CType(Me.Rows(index), _760_076Row)
            End Get
        End Property

        ''' <summary>
        ''' The clone has the same columns and no rows. InitVars rebinds the copy's column
        ''' fields to bridator own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_076DataTable = CType(MyBase.Clone(), _760_076DataTable)
            cln.InitVars()
            Return cln
        End Function


        ''' <summary>
        ''' The new row is detached and belongs to this table's schema. It does not join the table
        ''' until Add_760_076Row is called.
        ''' </summary>
        Public Function New_760_076Row() As _760_076Row
            Return CType(Me.NewRow(), _760_076Row)
        End Function

        ''' <summary>
        ''' Rows.Remove discards the row outright instead of marking it Deleted, so no pending
        ''' delete remains for a later update pass to see.
        ''' </summary>
        Public Sub Remove_760_076Row(ByVal row As _760_076Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the non-null and unique rules on the key columns and Sys_NumDic, and it
        ''' fails if the row already belongs to a table.
        ''' </summary>
        Public Sub Add_760_076Row(ByVal row As _760_076Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table directly. The items come from Rows and are _760_076Row
        ''' instances typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' ADO.NET calls this for every row it creates, including rows loaded or merged into the
        ''' table, so every row carries the typed properties below.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_076Row(builder)
        End Function

        ''' <summary>
        ''' Tells ADO.NET the row type, for example when it builds row arrays for Select. It must
        ''' stay in step with NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_076Row)
        End Function
        ''' <summary>
        ''' Looks up one row by the five primary key values, in the order ChiavePadreDic,
        ''' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. It returns Nothing when no
        ''' row matches, and it throws if the table has no primary key, for example a table built by
        ''' name whose key has not yet arrived through a Merge.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_076Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_076Row)
        End Function


    End Class
    ''' <summary>
    ''' Typed row for 760_076. Each property passes the current cell value and the column name to a
    ''' helper from DataRowBase, so reading and writing behavior such as null handling lives in
    ''' those helpers.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_076Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached at construction so that each property can reach its column object without casting
        ''' Me.Table again.
        ''' </summary>
        Private dt760_076 As _760_076DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because only _760_076DataTable creates rows of this type, through
            ' NewRowFromBuilder.
            Me.dt760_076 = CType(Me.Table, _760_076DataTable)
        End Sub

        ''' <summary>
        ''' Pattern shared by every untyped-value property below: the getter reads the cell through
        ''' the column cached on the table and the setter hands the new value to SetField. Both fail
        ''' if the table's column field was never bound.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.FLAGColumn), Me.dt760_076.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.FLAGColumn), Value, Me.dt760_076.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.DatVarColumn), Me.dt760_076.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.DatVarColumn), Value, Me.dt760_076.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.OraVarColumn), Me.dt760_076.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.OraVarColumn), Value, Me.dt760_076.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.FlagEditColumn), Me.dt760_076.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.FlagEditColumn), Value, Me.dt760_076.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.ChiavePadreDicColumn), Me.dt760_076.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.ChiavePadreDicColumn), Value, Me.dt760_076.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.ChiavePadreCustomColumn), Me.dt760_076.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.ChiavePadreCustomColumn), Value, Me.dt760_076.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.ChiaveCustomColumn), Me.dt760_076.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.ChiaveCustomColumn), Value, Me.dt760_076.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calcolo and three other Short properties check the new value against a pipe-separated
        ''' list before writing it. The other Short columns, such as S150Rata and S150OrdImm, are
        ''' written without any check.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_076.CalcoloColumn), Me.dt760_076.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value.ToString of a Short can never contain a pipe, so with this list
                ' String.Contains accepts exactly 0 and 1. For example, 10 is rejected because
                ' "10" does not appear in "0|1", and -1 is rejected because the text has no minus
                ' sign.
                Dim str As String = "0|1"
                ' A rejected value only shows a message box. The field is not written, the row
                ' keeps bridator previous value, and no exception reaches the caller.
                If Not str.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_076", Value.ToString))
                Else
                    SetField(Me(Me.dt760_076.CalcoloColumn), Value, Me.dt760_076.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S150Anno() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S150AnnoColumn), Me.dt760_076.S150AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S150AnnoColumn), Value, Me.dt760_076.S150AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property S150Tipo() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_076.S150TipoColumn), Me.dt760_076.S150TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The allowed list is checked with String.Contains on the pipe-joined text, so
                ' a value passes whenever bridator decimal form appears anywhere in that text, not
                ' only as a whole entry. For this list that admits exactly 0 to 13, because
                ' every run of digits in the text is itself a listed value. Any entry added
                ' later must keep that true. For example, appending "|123" would also let 23
                ' through.
                Dim str As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13"
                If Not str.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S150Tipo della tabella 760_076", Value.ToString))
                Else
                    SetField(Me(Me.dt760_076.S150TipoColumn), Value, Me.dt760_076.S150TipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S150CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S150CodFisColumn), Me.dt760_076.S150CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S150CodFisColumn), Value, Me.dt760_076.S150CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False as the last GetFieldlong argument, while
        ''' the overload below lets the caller pass that flag.
        ''' </summary>
        Public Property S150ImpSpesa() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_076.S150ImpSpesaColumn), Me.dt760_076.S150ImpSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_076.S150ImpSpesaColumn), Value, Me.dt760_076.S150ImpSpesaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload shares its name with the read/write property above and differs
        ''' only by the Boolean parameter, which is handed to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property S150ImpSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_076.S150ImpSpesaColumn), Me.dt760_076.S150ImpSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S150SpesaSost() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_076.S150SpesaSostColumn), Me.dt760_076.S150SpesaSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_076.S150SpesaSostColumn), Value, Me.dt760_076.S150SpesaSostColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S150SpesaSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_076.S150SpesaSostColumn), Me.dt760_076.S150SpesaSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S150Detrazione() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_076.S150DetrazioneColumn), Me.dt760_076.S150DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_076.S150DetrazioneColumn), Value, Me.dt760_076.S150DetrazioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S150Detrazione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_076.S150DetrazioneColumn), Me.dt760_076.S150DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' No allowed-value list guards this setter, so any Short reaches SetField.
        ''' </summary>
        Public Property S150Rata() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_076.S150RataColumn), Me.dt760_076.S150RataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_076.S150RataColumn), Value, Me.dt760_076.S150RataColumn.ColumnName)
            End Set
        End Property

        Public Property S150ImpRata() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_076.S150ImpRataColumn), Me.dt760_076.S150ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_076.S150ImpRataColumn), Value, Me.dt760_076.S150ImpRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S150ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_076.S150ImpRataColumn), Me.dt760_076.S150ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S150OrdImm() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_076.S150OrdImmColumn), Me.dt760_076.S150OrdImmColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_076.S150OrdImmColumn), Value, Me.dt760_076.S150OrdImmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IdImmobile follows the same Long pattern as the amount columns, including the
        ''' bolNegative overload below.
        ''' </summary>
        Public Property IdImmobile() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_076.IdImmobileColumn), Me.dt760_076.IdImmobileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_076.IdImmobileColumn), Value, Me.dt760_076.IdImmobileColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IdImmobile(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_076.IdImmobileColumn), Me.dt760_076.IdImmobileColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IdFabbricato() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.IdFabbricatoColumn), Me.dt760_076.IdFabbricatoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.IdFabbricatoColumn), Value, Me.dt760_076.IdFabbricatoColumn.ColumnName)
            End Set
        End Property

        Public Property S153Condominio() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S153CondominioColumn), Me.dt760_076.S153CondominioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S153CondominioColumn), Value, Me.dt760_076.S153CondominioColumn.ColumnName)
            End Set
        End Property

        Public Property S153CodCom() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S153CodComColumn), Me.dt760_076.S153CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S153CodComColumn), Value, Me.dt760_076.S153CodComColumn.ColumnName)
            End Set
        End Property

        Public Property S153FlagLoc() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S153FlagLocColumn), Me.dt760_076.S153FlagLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S153FlagLocColumn), Value, Me.dt760_076.S153FlagLocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same message-box rejection as Calcolo. The field is written only when the value is in
        ''' the list.
        ''' </summary>
        Public Property S153TU() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_076.S153TUColumn), Me.dt760_076.S153TUColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only 0, 1 and 2 pass here. For example, 12 fails because the text holds "1|2",
                ' not "12".
                Dim str As String = "0|1|2"
                If Not str.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S153TU della tabella 760_076", Value.ToString))
                Else
                    SetField(Me(Me.dt760_076.S153TUColumn), Value, Me.dt760_076.S153TUColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S153SezUrb() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S153SezUrbColumn), Me.dt760_076.S153SezUrbColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S153SezUrbColumn), Value, Me.dt760_076.S153SezUrbColumn.ColumnName)
            End Set
        End Property

        Public Property S153Foglio() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S153FoglioColumn), Me.dt760_076.S153FoglioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S153FoglioColumn), Value, Me.dt760_076.S153FoglioColumn.ColumnName)
            End Set
        End Property

        Public Property S153Part1() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S153Part1Column), Me.dt760_076.S153Part1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S153Part1Column), Value, Me.dt760_076.S153Part1Column.ColumnName)
            End Set
        End Property

        Public Property S153Part2() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S153Part2Column), Me.dt760_076.S153Part2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S153Part2Column), Value, Me.dt760_076.S153Part2Column.ColumnName)
            End Set
        End Property

        Public Property S153Sub() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S153SubColumn), Me.dt760_076.S153SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S153SubColumn), Value, Me.dt760_076.S153SubColumn.ColumnName)
            End Set
        End Property

        Public Property S155Condominio() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S155CondominioColumn), Me.dt760_076.S155CondominioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S155CondominioColumn), Value, Me.dt760_076.S155CondominioColumn.ColumnName)
            End Set
        End Property

        Public Property S155Data() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S155DataColumn), Me.dt760_076.S155DataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S155DataColumn), Value, Me.dt760_076.S155DataColumn.ColumnName)
            End Set
        End Property

        Public Property S155Serie() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_076.S155SerieColumn), Me.dt760_076.S155SerieColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This list admits exactly 0 to 5. No two digits sit next to each other in the
                ' text, so any value of two or more digits fails, for example 12.
                Dim str As String = "0|1|2|3|4|5"
                If Not str.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S155Serie della tabella 760_076", Value.ToString))
                Else
                    SetField(Me(Me.dt760_076.S155SerieColumn), Value, Me.dt760_076.S155SerieColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S155Numero() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S155NumeroColumn), Me.dt760_076.S155NumeroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S155NumeroColumn), Value, Me.dt760_076.S155NumeroColumn.ColumnName)
            End Set
        End Property

        Public Property S155Sottonumero() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S155SottonumeroColumn), Me.dt760_076.S155SottonumeroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S155SottonumeroColumn), Value, Me.dt760_076.S155SottonumeroColumn.ColumnName)
            End Set
        End Property

        Public Property S155CodUff_Acc() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S155CodUff_AccColumn), Me.dt760_076.S155CodUff_AccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S155CodUff_AccColumn), Value, Me.dt760_076.S155CodUff_AccColumn.ColumnName)
            End Set
        End Property

        Public Property S155Data_Acc() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S155Data_AccColumn), Me.dt760_076.S155Data_AccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S155Data_AccColumn), Value, Me.dt760_076.S155Data_AccColumn.ColumnName)
            End Set
        End Property

        Public Property S155Numero_Acc() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S155Numero_AccColumn), Me.dt760_076.S155Numero_AccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S155Numero_AccColumn), Value, Me.dt760_076.S155Numero_AccColumn.ColumnName)
            End Set
        End Property

        Public Property S155ProFis_Acc() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S155ProFis_AccColumn), Me.dt760_076.S155ProFis_AccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S155ProFis_AccColumn), Value, Me.dt760_076.S155ProFis_AccColumn.ColumnName)
            End Set
        End Property

        Public Property S150NoConvRate() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.S150NoConvRateColumn), Me.dt760_076.S150NoConvRateColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.S150NoConvRateColumn), Value, Me.dt760_076.S150NoConvRateColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is one of the five primary key columns, so changing it on a row already in
        ''' the table can raise a ConstraintException if the new key matches another row.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt760_076.Sys_NumArcColumn), Me.dt760_076.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_076.Sys_NumArcColumn), Value, Me.dt760_076.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter overwrites the auto-increment value. Because this column is part of the
        ''' primary key, a value that repeats another row's full key raises a ConstraintException
        ''' once the row is in the table.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_076.Sys_IdentityColumn), Me.dt760_076.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(Me.dt760_076.Sys_IdentityColumn), Value, Me.dt760_076.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column has no auto-fill and does not allow nulls, so this setter is the way a new
        ''' row gets the value it needs before being added.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_076.Sys_NumDicColumn), Me.dt760_076.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(Me.dt760_076.Sys_NumDicColumn), Value, Me.dt760_076.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
