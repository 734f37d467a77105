' Typed ADO.NET data set for one table, with its nested table and row classes built on the
' framework base classes. ds760_208 holds a single _760_208DataTable, which defines 27 typed
' columns and a five-column primary key. Each _760_208Row reads and writes its values through that
' table's column fields and the base row's GetField and SetField helpers. Column fields are bound
' in one of two ways: InitClass creates the columns, and InitVars looks up existing columns by
' name. Building from code, deserialization and Clone each end with one of these two calls.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed data set holding the single table "760_208". The table and bridator column fields are bound by
''' name, so the constructors and Clone must call InitVars or InitClass before the fields are used.
''' </summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_208
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region " Table declarations "
    ''' <summary>
    ''' Backing field for the _760_208 property, set by InitClass or InitVars. It is Nothing until
    ''' one of them runs, and stays Nothing when Tables holds no table named "760_208".
    ''' </summary>
    Private dt760_208 As _760_208DataTable

#End Region


#Region " Constructors "

    ''' <summary>
    ''' Builds an empty data set from code: InitClass names it, turns constraints on and adds a new
    ''' table that already has all its columns.
    ''' </summary>
    Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the stream carries an "XmlSchema" string, that schema
    ''' drives table creation; otherwise the structure is rebuilt from code. In both cases the row
    ''' data is read afterwards by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, _
                      ByVal context As Runtime.Serialization.StreamingContext)

        ' SerializationInfo.GetValue throws when no "XmlSchema" entry exists, so the Else branch
        ' runs only when the entry is present but holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then

            Dim ds As New DataSet()
            ' The schema is parsed into a throwaway DataSet only to read its structure; no rows
            ' come from it.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))

            ' Without a table named "760_208" in the schema, no typed table is created, and
            ' InitVars later leaves dt760_208 Nothing.
            If Not (ds.Tables("760_208") Is Nothing) Then
                ' The constructor taking a DataTable copies only the table name, not bridator columns.
                ' The columns are created by the Merge below.
                Tables.Add(New _760_208DataTable(ds.Tables("760_208")))
            End If


            ' The data set name and the constraint switch come from the received schema, so a
            ' round trip keeps the sender's settings rather than the defaults InitClass would set.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints

            ' MissingSchemaAction.Add creates the columns and any other schema tables on this
            ' instance. The typed table added above must exist first so bridator columns land in it and
            ' not in a plain table.
            Merge(ds, False, Data.MissingSchemaAction.Add)

            ' Columns exist only after the Merge, so binding the fields by name must come last.
            ' Called earlier, each lookup would find no column and leave its field Nothing.
            InitVars()
        Else
            ' With no schema in the stream, the default structure is built, the same one the
            ' parameterless constructor makes.
            InitClass()
        End If

        ' Row data is loaded only after the structure is complete in either branch, so the values
        ' meet their typed columns and constraints already in place.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the field to a table that already exists, found by name, and then binds its column
    ''' fields. This is used after deserialization and Clone, where the structure is copied rather
    ''' than built here. If no table is named "760_208", the column binding is skipped.
    ''' </summary>
    Friend Sub InitVars()


        ' The table found by name must be a _760_208DataTable, or the cast raises an
        ' InvalidCastException. The deserialization constructor ensures this by adding the typed
        ' table before its Merge.
        dt760_208 = CType(Tables("760_208"), _760_208DataTable)

        If Not (dt760_208 Is Nothing) Then
            dt760_208.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the structure from code. The table's own constructor runs its InitClass first, so the
    ''' table arrives in Tables with its columns and key already defined.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_208"
        ' With EnforceConstraints True, the primary key and the non-null columns are checked on
        ' each change to a row in the table.
        EnforceConstraints = True


        dt760_208 = New _760_208DataTable()
        Tables.Add(dt760_208)

    End Sub

    ''' <summary>
    ''' Returning False tells callers that consult this method that the Tables collection need not
    ''' be persisted. The table is instead recreated by InitClass or by the schema branch of the
    ''' deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table by exact runtime type. Object.Equals on Type objects matches only the
    ''' identical type, so passing a base type such as DataTableBase finds nothing. For example,
    ''' GetType(_760_208DataTable) returns the table held in dt760_208, and an unrelated type
    ''' returns Nothing. If several tables share a type, the first one wins.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each tab As Data.DataTable In Tables
            If Object.Equals(tab.[GetType](), objtype) Then
                Return CType(tab, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#End Region


#Region " Properties "

    ''' <summary>
    ''' Typed access to the single table; returns Nothing until InitClass or InitVars has bound the
    ''' field.
    ''' </summary>
    Public ReadOnly Property _760_208() As _760_208DataTable
        Get
            Return dt760_208
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the structure without rows. InitVars then looks the table up in the
    ''' clone's own Tables, so the clone's property and column fields refer to its copy and not to
    ''' this instance.
    ''' </summary>
    Public Overrides Function Clone() As Data.DataSet
        Dim ds As ds760_208 = CType(MyBase.Clone, ds760_208)
        ds.InitVars()
        Return ds
    End Function
#End Region


#Region " _760_208 "

    ''' <summary>
    ''' Typed table: its column fields give direct access to each DataColumn, its rows are created
    ''' as _760_208Row, and FindByKey searches on the five-column primary key defined in InitClass.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_208DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


#Region " Column var declarations "
        ''' <summary>
        ''' Column fields, bound by InitClass when the table is built in code or by InitVars when
        ''' the columns came from elsewhere. The row properties read them on every access.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcValRiv As DataColumn
        Private dcAliquota As DataColumn
        Private dcImpSos As DataColumn
        Private dcImpVers As DataColumn
        Private dcImpDaVers As DataColumn
        Private dcRate As DataColumn
        Private dcVers As DataColumn
        Private dcRataI As DataColumn
        Private dcRataII As DataColumn
        Private dcRataIIInt As DataColumn
        Private dcRataIITot As DataColumn
        Private dcRataIII As DataColumn
        Private dcRataIIIInt As DataColumn
        Private dcRataIIITot As DataColumn
        Private dcGiaVersata As DataColumn
        Private dcTerrPartPoss As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

        ''' <summary>
        ''' Table built from code: InitClass creates every column and the key before the base
        ''' properties are set. The database name, year, schema, update order and program namespace
        ''' are fixed values stored on the base class.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_208")
            InitClass()

            NomeDatabase = "TELROTRO-2023"

            YearForDbUnico = "2023"

            Schema = ""

            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Only the name is taken from the given table and no columns are created here. InitVars
        ''' therefore has to run once columns have been added, as the data set's deserialization
        ''' constructor does after its Merge.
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
        ''' Looks up each column by name. The DataColumnCollection indexer returns Nothing for a
        ''' missing name, so a column absent from the source schema leaves its field Nothing, and
        ''' any row property that uses it fails on access.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalc_M = Columns("Calc_M")
            dcValRiv = Columns("ValRiv")
            dcAliquota = Columns("Aliquota")
            dcImpSos = Columns("ImpSos")
            dcImpVers = Columns("ImpVers")
            dcImpDaVers = Columns("ImpDaVers")
            dcRate = Columns("Rate")
            dcVers = Columns("Vers")
            dcRataI = Columns("RataI")
            dcRataII = Columns("RataII")
            dcRataIIInt = Columns("RataIIInt")
            dcRataIITot = Columns("RataIITot")
            dcRataIII = Columns("RataIII")
            dcRataIIIInt = Columns("RataIIIInt")
            dcRataIIITot = Columns("RataIIITot")
            dcGiaVersata = Columns("GiaVersata")
            dcTerrPartPoss = Columns("TerrPartPoss")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order with their types and length limits. ADO.NET
        ''' enforces MaxLength on assignment: a 7-character DatVar exceeds its limit of 6 and raises
        ''' an ArgumentException.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The three key columns carry a "PK" extended property. The unique constraint at the
            ' end of this method is what puts them, together with Sys_NumArc and Sys_Identity,
            ' into the primary key.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_M)
            dcValRiv = New DataColumn("ValRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcValRiv)
            dcAliquota = New DataColumn("Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAliquota)
            dcImpSos = New DataColumn("ImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImpSos)
            dcImpVers = New DataColumn("ImpVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImpVers)
            dcImpDaVers = New DataColumn("ImpDaVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImpDaVers)
            dcRate = New DataColumn("Rate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRate.MaxLength = 1
            Columns.Add(dcRate)
            dcVers = New DataColumn("Vers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVers.MaxLength = 1
            Columns.Add(dcVers)
            dcRataI = New DataColumn("RataI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataI)
            dcRataII = New DataColumn("RataII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataII)
            dcRataIIInt = New DataColumn("RataIIInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIIInt)
            dcRataIITot = New DataColumn("RataIITot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIITot)
            dcRataIII = New DataColumn("RataIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIII)
            dcRataIIIInt = New DataColumn("RataIIIInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIIIInt)
            dcRataIIITot = New DataColumn("RataIIITot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRataIIITot)
            dcGiaVersata = New DataColumn("GiaVersata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcGiaVersata.MaxLength = 1
            Columns.Add(dcGiaVersata)
            dcTerrPartPoss = New DataColumn("TerrPartPoss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTerrPartPoss.MaxLength = 1
            Columns.Add(dcTerrPartPoss)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity is generated: with seed 1 and step 1, new rows in this table get 1, 2,
            ' 3 and so on, and the column rejects DBNull.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic also rejects DBNull, but it has no default or generator. A row must have
            ' it set before it is added, or the add raises NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The final True makes this constraint the table's primary key, which Rows.Find in
            ' FindByKey requires. Because Sys_Identity is part of the key, two rows with the same
            ' three key strings and Sys_NumArc are still distinct when their Sys_Identity differs,
            ' for example 1 and 2.
            Constraints.Add(New UniqueConstraint("Uqc760_208", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

#Region " Column Properties "
        ''' <summary>
        ''' Each column property returns its bound field; the row class uses these to address its
        ''' values.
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
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return dcCalc_M
            End Get
        End Property
        Public ReadOnly Property ValRivColumn() As DataColumn
            Get
                Return dcValRiv
            End Get
        End Property
        Public ReadOnly Property AliquotaColumn() As DataColumn
            Get
                Return dcAliquota
            End Get
        End Property
        Public ReadOnly Property ImpSosColumn() As DataColumn
            Get
                Return dcImpSos
            End Get
        End Property
        Public ReadOnly Property ImpVersColumn() As DataColumn
            Get
                Return dcImpVers
            End Get
        End Property
        Public ReadOnly Property ImpDaVersColumn() As DataColumn
            Get
                Return dcImpDaVers
            End Get
        End Property
        Public ReadOnly Property RateColumn() As DataColumn
            Get
                Return dcRate
            End Get
        End Property
        Public ReadOnly Property VersColumn() As DataColumn
            Get
                Return dcVers
            End Get
        End Property
        Public ReadOnly Property RataIColumn() As DataColumn
            Get
                Return dcRataI
            End Get
        End Property
        Public ReadOnly Property RataIIColumn() As DataColumn
            Get
                Return dcRataII
            End Get
        End Property
        Public ReadOnly Property RataIIIntColumn() As DataColumn
            Get
                Return dcRataIIInt
            End Get
        End Property
        Public ReadOnly Property RataIITotColumn() As DataColumn
            Get
                Return dcRataIITot
            End Get
        End Property
        Public ReadOnly Property RataIIIColumn() As DataColumn
            Get
                Return dcRataIII
            End Get
        End Property
        Public ReadOnly Property RataIIIIntColumn() As DataColumn
            Get
                Return dcRataIIIInt
            End Get
        End Property
        Public ReadOnly Property RataIIITotColumn() As DataColumn
            Get
                Return dcRataIIITot
            End Get
        End Property
        Public ReadOnly Property GiaVersataColumn() As DataColumn
            Get
                Return dcGiaVersata
            End Get
        End Property
        Public ReadOnly Property TerrPartPossColumn() As DataColumn
            Get
                Return dcTerrPartPoss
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


#End Region

#Region " Column Accessors "
        ''' <summary>
        ''' Number of rows in the collection, including rows marked deleted whose changes have not
        ''' yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Int32
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at this position to the typed row; the cast holds because
        ''' NewRowFromBuilder creates every row as _760_208Row. An index outside 0 to Count - 1
        ''' raises an IndexOutOfRangeException from the rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Int32) As _760_208Row
            Get
                Return CType(Rows(index), _760_208Row)
            End Get
        End Property

#End Region

        ''' <summary>
        ''' After the base copy, InitVars rebinds the column fields to the copy's own columns, so
        ''' the copy's rows do not address this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _760_208DataTable = CType(MyBase.Clone(), _760_208DataTable)
            dt.InitVars()
            Return dt
        End Function
#Region " Create New Row object "
        ''' <summary>
        ''' Creates a detached typed row with this table's columns; Sys_Identity already holds its
        ''' next generated value. The row joins the table only through Add_760_208Row.
        ''' </summary>
        Public Function New_760_208Row() As _760_208Row
            Return CType(NewRow(), _760_208Row)
        End Function
#End Region

#Region " Remove Row "
        ''' <summary>
        ''' Removes the row from the collection outright, unlike Delete, so no deleted row state
        ''' remains for a later update to see.
        ''' </summary>
        Public Sub Remove_760_208Row( _
                        ByVal row As _760_208Row)
            Rows.Remove(row)
        End Sub

#End Region

#Region " Add Row "
        ''' <summary>
        ''' Adding checks the constraints while the data set's EnforceConstraints is True, as
        ''' InitClass sets it. A duplicate five-column key or a missing Sys_NumDic raises an
        ''' exception, and the row is not added.
        ''' </summary>
        Public Sub Add_760_208Row(ByVal row As _760_208Row)
            Rows.Add(row)
        End Sub

#End Region

#Region " GetEnumerator "
        ''' <summary>
        ''' Enumerates the row collection; each item comes back typed as Object and can be cast to
        ''' _760_208Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function
#End Region

#Region " Create NewRow and RowType "
        ''' <summary>
        ''' ADO.NET calls this whenever it creates a row for this table, including through NewRow
        ''' and while loading data, so every row is a _760_208Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder( _
                ByVal builder As DataRowBuilder) As DataRow

            Return New _760_208Row(builder)
        End Function


        ''' <summary>
        ''' Reports the row type, which ADO.NET uses when it builds arrays of this table's rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_208Row)
        End Function
#End Region


        ''' <summary>
        ''' Values must be given in the order of the key columns in the constraint: ChiavePadreDic,
        ''' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. Returns Nothing when no row
        ''' matches.
        ''' </summary>
        Public Function FindByKey( _
                           ByVal ChiavePadreDic As String, _
                           ByVal ChiavePadreCustom As String, _
                           ByVal ChiaveCustom As String, _
                           ByVal Sys_NumArc As String, _
                           ByVal Sys_Identity As Int32 _
                           ) As _760_208Row
            Return CType(Rows.Find( _
                            New Object() { _
                ChiavePadreDic, _
                ChiavePadreCustom, _
                ChiaveCustom, _
                Sys_NumArc, _
                Sys_Identity _
                }), _
                            _760_208Row)

        End Function

    End Class

#End Region

#Region " _760_208Row "

    ''' <summary>
    ''' Typed row whose properties convert between column values and .NET types through the base
    ''' class helpers, passing each column's current value and its name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_208Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Owning table, captured once at creation so the properties can reach its column fields
        ''' without casting Table on each access.
        ''' </summary>
        Private dt760_208 As _760_208DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_208 = CType(Table, _760_208DataTable)

        End Sub


#Region " Colonne "

        ''' <summary>
        ''' String getters pass the stored value and the column name to GetFieldString. Setters hand
        ''' the current value, the new value and the name to SetField, and do nothing else here.
        ''' </summary>
        Public Property FLAG() As String

            Get
                Return MyBase.GetFieldString(Me(dt760_208.FLAGColumn), dt760_208.FLAGColumn.ColumnName)
            End Get


            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_208.FLAGColumn), Value, dt760_208.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String

            Get
                Return MyBase.GetFieldString(Me(dt760_208.DatVarColumn), dt760_208.DatVarColumn.ColumnName)
            End Get


            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_208.DatVarColumn), Value, dt760_208.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String

            Get
                Return MyBase.GetFieldString(Me(dt760_208.OraVarColumn), dt760_208.OraVarColumn.ColumnName)
            End Get


            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_208.OraVarColumn), Value, dt760_208.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String

            Get
                Return MyBase.GetFieldString(Me(dt760_208.FlagEditColumn), dt760_208.FlagEditColumn.ColumnName)
            End Get


            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_208.FlagEditColumn), Value, dt760_208.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String

            Get
                Return MyBase.GetFieldString(Me(dt760_208.ChiavePadreDicColumn), dt760_208.ChiavePadreDicColumn.ColumnName)
            End Get


            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_208.ChiavePadreDicColumn), Value, dt760_208.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String

            Get
                Return MyBase.GetFieldString(Me(dt760_208.ChiavePadreCustomColumn), dt760_208.ChiavePadreCustomColumn.ColumnName)
            End Get


            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_208.ChiavePadreCustomColumn), Value, dt760_208.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String

            Get
                Return MyBase.GetFieldString(Me(dt760_208.ChiaveCustomColumn), dt760_208.ChiaveCustomColumn.ColumnName)
            End Get


            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_208.ChiaveCustomColumn), Value, dt760_208.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only 0 and 1 pass the check. The test looks for the number's text inside the literal
        ''' "0|1", and an Int16 formats as digits with an optional minus sign. So 1 gives "1" and is
        ''' found, while 10 gives "10" and -1 gives "-1", and neither is found.
        ''' </summary>
        Public Property Calc_M() As Int16

            Get
                Return MyBase.GetFieldShort(Me(dt760_208.Calc_MColumn), dt760_208.Calc_MColumn.ColumnName)
            End Get

            Set(ByVal Value As Int16)
                If ("0|1").Contains(Value.ToString) = False Then
                    ' A rejected value is reported only by a message box. The field keeps bridator
                    ' previous value, no exception is raised, and the caller cannot tell the value
                    ' was refused without reading it back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 760_208", Value.ToString))
                Else
                    MyBase.SetField(Me(dt760_208.Calc_MColumn), Value, dt760_208.Calc_MColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' The Int64 getter passes False as the third argument; the read-only overload below lets
        ''' the caller pass its own flag.
        ''' </summary>
        Public Property ValRiv() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_208.ValRivColumn), dt760_208.ValRivColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt760_208.ValRivColumn), Value, dt760_208.ValRivColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same value as the property above, but passes bolNegative through to
        ''' GetFieldlong instead of False. It is read-only, so writes go through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property ValRiv(bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_208.ValRivColumn), dt760_208.ValRivColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' The list is split into "0", "14" and "16" and compared as whole strings. So 14 is
        ''' accepted, while 1 or 4 are refused even though they appear inside "14".
        ''' </summary>
        Public Property Aliquota() As Int16

            Get
                Return MyBase.GetFieldShort(Me(dt760_208.AliquotaColumn), dt760_208.AliquotaColumn.ColumnName)
            End Get

            Set(ByVal Value As Int16)
                If ("0|14|16".Split("|"c)).Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Aliquota della tabella 760_208", Value.ToString))
                Else
                    MyBase.SetField(Me(dt760_208.AliquotaColumn), Value, dt760_208.AliquotaColumn.ColumnName)
                End If
            End Set
        End Property


        Public Property ImpSos() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_208.ImpSosColumn), dt760_208.ImpSosColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt760_208.ImpSosColumn), Value, dt760_208.ImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSos(bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_208.ImpSosColumn), dt760_208.ImpSosColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property ImpVers() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_208.ImpVersColumn), dt760_208.ImpVersColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt760_208.ImpVersColumn), Value, dt760_208.ImpVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpVers(bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_208.ImpVersColumn), dt760_208.ImpVersColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property ImpDaVers() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_208.ImpDaVersColumn), dt760_208.ImpDaVersColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt760_208.ImpDaVersColumn), Value, dt760_208.ImpDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpDaVers(bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_208.ImpDaVersColumn), dt760_208.ImpDaVersColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Rate() As String

            Get
                Return MyBase.GetFieldString(Me(dt760_208.RateColumn), dt760_208.RateColumn.ColumnName)
            End Get


            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_208.RateColumn), Value, dt760_208.RateColumn.ColumnName)
            End Set
        End Property
        Public Property Vers() As String

            Get
                Return MyBase.GetFieldString(Me(dt760_208.VersColumn), dt760_208.VersColumn.ColumnName)
            End Get


            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_208.VersColumn), Value, dt760_208.VersColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Decimal columns follow the Int64 pattern: GetFieldDec receives False here and the
        ''' caller's flag in the overload below.
        ''' </summary>
        Public Property RataI() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_208.RataIColumn), dt760_208.RataIColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt760_208.RataIColumn), Value, dt760_208.RataIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataI(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_208.RataIColumn), dt760_208.RataIColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property RataII() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_208.RataIIColumn), dt760_208.RataIIColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt760_208.RataIIColumn), Value, dt760_208.RataIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataII(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_208.RataIIColumn), dt760_208.RataIIColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property RataIIInt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_208.RataIIIntColumn), dt760_208.RataIIIntColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt760_208.RataIIIntColumn), Value, dt760_208.RataIIIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIIInt(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_208.RataIIIntColumn), dt760_208.RataIIIntColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property RataIITot() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_208.RataIITotColumn), dt760_208.RataIITotColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt760_208.RataIITotColumn), Value, dt760_208.RataIITotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIITot(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_208.RataIITotColumn), dt760_208.RataIITotColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property RataIII() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_208.RataIIIColumn), dt760_208.RataIIIColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt760_208.RataIIIColumn), Value, dt760_208.RataIIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIII(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_208.RataIIIColumn), dt760_208.RataIIIColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property RataIIIInt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_208.RataIIIIntColumn), dt760_208.RataIIIIntColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt760_208.RataIIIIntColumn), Value, dt760_208.RataIIIIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIIIInt(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_208.RataIIIIntColumn), dt760_208.RataIIIIntColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property RataIIITot() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_208.RataIIITotColumn), dt760_208.RataIIITotColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt760_208.RataIIITotColumn), Value, dt760_208.RataIIITotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIIITot(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_208.RataIIITotColumn), dt760_208.RataIIITotColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property GiaVersata() As String

            Get
                Return MyBase.GetFieldString(Me(dt760_208.GiaVersataColumn), dt760_208.GiaVersataColumn.ColumnName)
            End Get


            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_208.GiaVersataColumn), Value, dt760_208.GiaVersataColumn.ColumnName)
            End Set
        End Property
        Public Property TerrPartPoss() As String

            Get
                Return MyBase.GetFieldString(Me(dt760_208.TerrPartPossColumn), dt760_208.TerrPartPossColumn.ColumnName)
            End Get


            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_208.TerrPartPossColumn), Value, dt760_208.TerrPartPossColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String

            Get
                Return MyBase.GetFieldString(Me(dt760_208.Sys_NumArcColumn), dt760_208.Sys_NumArcColumn.ColumnName)
            End Get


            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_208.Sys_NumArcColumn), Value, dt760_208.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Writing here replaces the generated number. The new value must keep the five-column key
        ''' unique, or the write fails while constraints are enforced.
        ''' </summary>
        Public Property Sys_Identity() As Int32

            Get
                Return MyBase.GetFieldInt(Me(dt760_208.Sys_IdentityColumn), dt760_208.Sys_IdentityColumn.ColumnName)
            End Get


            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt760_208.Sys_IdentityColumn), Value, dt760_208.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must be set before the row is added to the table, since the column rejects DBNull and
        ''' has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32

            Get
                Return MyBase.GetFieldInt(Me(dt760_208.Sys_NumDicColumn), dt760_208.Sys_NumDicColumn.ColumnName)
            End Get


            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt760_208.Sys_NumDicColumn), Value, dt760_208.Sys_NumDicColumn.ColumnName)
            End Set
        End Property



#End Region

    End Class

#End Region


End Class
