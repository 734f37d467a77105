' Defines a typed DataSet holding one table, "760_401", whose nested table class creates 25
' columns and a six-column primary key, and whose nested row class exposes each column as a typed
' property. A DataSet built with New() gets the table through InitClass. One rebuilt from
' serialization data instead reads an embedded XML schema, merges it in and then calls InitVars,
' which binds the cached table and column fields by name. Any path that creates the table or its
' columns other than InitClass, such as Clone or deserialization, must call InitVars afterwards.
' Row properties go through the base helpers GetFieldString, GetFieldShort, GetFieldInt and
' SetField, and two setters reject values outside a fixed list.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_401
    Inherits DataSetBase

#Region " Class Member Declarations "
    ''' <summary>
    ''' Cached reference to the typed table. InitClass sets it when creating the table, and InitVars
    ''' sets it when the table already exists. It is returned by the _760_401 property and stays
    ''' Nothing if the table named "760_401" is absent.
    ''' </summary>
    Private dt760_401 As _760_401DataTable
#End Region

#Region "Costruttori"
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the serialized data carries an XML schema, the table and
    ''' its columns come from that schema rather than from InitClass. Either way the row data is
    ''' loaded last by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' The schema string saved under "XmlSchema" decides which branch builds the tables below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is created from the name only, so it has no columns at this point.
            ' The Merge below supplies them.
            If (Not (ds.Tables("760_401")) Is Nothing) Then Me.Tables.Add(New _760_401DataTable(ds.Tables("760_401")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the schema's tables, columns and constraints into
            ' this DataSet. The typed table added above has the same name, so it receives the
            ' "760_401" columns instead of a second plain table being created.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after Merge so the by-name column lookups in the table's InitVars find the
            ' columns that Merge has just added.
            Me.InitVars()
        Else
            ' With no schema, the table and all its columns are built from code, exactly as in the
            ' parameterless constructor.
            InitClass()
        End If
        ' Reads the serialized row data into the tables built by whichever branch ran above.
        Me.GetSerializationData(info, context)

    End Sub
#End Region

#Region "InitClass, InitVars"
    'INIZIO PROPRIETA' E OGGETTI PERSONALIZZATI
    'FINE PROPRIETA' E OGGETTI PERSONALIZZATI
    Friend Sub InitVars()
        ' Looks the table up by name. A missing table gives Nothing, which the test below guards.
        ' A table with that name that is not a _760_401DataTable makes CType throw
        ' InvalidCastException.
        Me.dt760_401 = CType(Me.Tables("760_401"), _760_401DataTable)
        If (Not (Me.dt760_401) Is Nothing) Then
            ' Rebinds the table's column fields as well, so both levels of cached references point
            ' at the current objects.
            Me.dt760_401.InitVars()
        End If

    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_401"
        ' With constraints enforced, the primary key built in the table's InitClass rejects any
        ' added or edited row that repeats an existing six-column key.
        Me.EnforceConstraints = True
        Me.dt760_401 = New _760_401DataTable()
        ' The table is created and added only here, so each instance made by New() holds exactly
        ' this one table.
        Me.Tables.Add(Me.dt760_401)
        'INIZIO CODICE PERSONALIZZATO

        'FINE CODICE PERSONALIZZATO
    End Sub

    ''' <summary>
    ''' Returning False stops the Tables collection from being written out as a property. The tables
    ''' are rebuilt instead by InitClass or by the schema branch of the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection. InitClass creates no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    'INIZIO CODICE PERSONALIZZATO
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' Scans the tables in collection order and returns the first whose runtime type equals
        ' objtype exactly. A table of a derived type does not match a base-class objtype.
        Dim dt As DataTable
        For Each dt In Tables
            If Object.Equals(dt.GetType(), objtype) Then
                ' Option Strict Off allows the DataTable to be returned as DataTableBase without
                ' an explicit cast. The conversion is checked at run time.
                Return dt
            End If
        Next
        ' Reached when no table has that exact type, including when the collection is empty.
        Return Nothing
    End Function
    'FINE CODICE PERSONALIZZATO

#End Region

#Region "Proprietà"

    ''' <summary>
    ''' Returns the cached field rather than looking the table up again. It reflects whatever
    ''' InitClass or the last InitVars call stored.
    ''' </summary>
    Public ReadOnly Property _760_401() As _760_401DataTable
        Get
            Return Me.dt760_401
        End Get
    End Property

    'INIZIO PROPRIETA' E OGGETTI PERSONALIZZATI
    'FINE PROPRIETA' E OGGETTI PERSONALIZZATI
#End Region

#Region "Clone, ReadXml"

    ''' <summary>
    ''' MyBase.Clone copies the schema into a new ds760_401 without rows. InitVars then points the
    ''' clone's dt760_401 field at the clone's own table instead of this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds As ds760_401 = CType(MyBase.Clone, ds760_401)
        ds.InitVars()
        Clone = ds
    End Function

#End Region

#Region "Tabella _760_401"
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_401DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references, one per column, filled either by InitClass when creating the
        ''' columns or by InitVars when the columns already exist. The column properties and every
        ''' row property read through them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcDenomDip As DataColumn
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
        Private dcProvenienza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#Region "Costruttori"
        ''' <summary>
        ''' Builds all columns and the key via InitClass, then sets the base-class settings shared
        ''' with the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_401")
            Me.InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Unlike the parameterless constructor, this one takes only the name of the given table
        ''' and does not call InitClass, so the new table starts with no columns. Columns must be
        ''' added afterwards, as the DataSet's Merge does, and InitVars must be called once they
        ''' exist.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

#End Region

#Region "InitVars, InitClass"
        'INIZIO PROPRIETA' E OGGETTI PERSONALIZZATI
        'FINE PROPRIETA' E OGGETTI PERSONALIZZATI
        Friend Sub InitVars()
            ' Each lookup is by column name. A name missing from the current schema leaves its
            ' field Nothing instead of raising an error here.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcDenomDip = MyBase.Columns("DenomDip")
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
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' Columns are added in a fixed order, and each string column's MaxLength caps what can
            ' be stored. For example, assigning a two-character value to FLAG, whose limit is 1,
            ' is refused by the DataTable.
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
            ' The "PK" extended property marks this column as a key column for code that reads
            ' ExtendedProperties. The DataTable itself ignores the mark. Five Chiave columns and
            ' DenomDip carry it.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreMov.MaxLength = 4
            Me.dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreMov)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            ' Integer columns such as Calcolo, NumGG, Tipo and Provenienza are Int16, so their
            ' values range from -32768 to 32767, and they get no MaxLength.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcDenomDip = New DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDenomDip.MaxLength = 60
            Me.dcDenomDip.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcDenomDip)
            Me.dcDatPart = New DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Dates are stored as strings of at most eight characters, in DatArr as well. No date
            ' check is made here, and NumGG is stored on bridator own rather than derived from the two
            ' dates.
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
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Auto-incremented from seed 1 in steps of 1, so the first new row gets 1, the second
            ' gets 2, and so on. It cannot hold DBNull.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Not null and not auto-incremented, with no default value. A row whose Sys_NumDic was
            ' never assigned is refused when it is added to the table.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' The final argument True makes these six columns the table's primary key, so none of
            ' them may hold DBNull, and FindByKey can search on them. DenomDip carries the "PK"
            ' mark but is not part of this key, while Sys_NumArc is part of the key without the
            ' mark.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_401", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiavePadreMov, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' Each of the following column properties returns the field cached by InitClass or
        ''' InitVars, so its result follows the last of those two calls.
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

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return Me.dcChiavePadreMov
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

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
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

#End Region

#Region "Proprietà"
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the Rows collection, including rows in the Deleted state
                ' that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_401Row
            Get
                ' Index is zero-based and bounds-checked by the Rows collection. For example, with
                ' 3 rows, index 3 raises an out-of-range error.
                Return CType(Me.Rows(index), _760_401Row)
            End Get
        End Property

        'INIZIO PROPRIETA' E OGGETTI PERSONALIZZATI
        'FINE PROPRIETA' E OGGETTI PERSONALIZZATI
#End Region

#Region "Clone, ReadXml, ShouldSerialize, GetRowType, NewRowFromBuilder"

        ''' <summary>
        ''' The clone is a new instance of this class. InitVars makes bridator column fields point at the
        ''' clone's columns rather than this table's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _760_401DataTable = CType(MyBase.Clone, _760_401DataTable)
            dt.InitVars()
            Clone = dt
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is already a _760_401Row. It stays
        ''' detached until passed to Add_760_401Row.
        ''' </summary>
        Public Function New_760_401Row() As _760_401Row
            Return CType(Me.NewRow, _760_401Row)
        End Function

        Public Sub Remove_760_401Row(ByVal row As _760_401Row)
            ' Removes the row from the collection outright, rather than marking it Deleted as
            ' Delete would. The row therefore leaves no pending change to save.
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_760_401Row(ByVal row As _760_401Row)
            ' Adding checks the primary key and the not-null columns, so a duplicate six-column
            ' key or an unset Sys_NumDic makes this call throw.
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Hands back the Rows enumerator, so For Each over the table yields each row as an
            ' Object that can be cast to _760_401Row.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The single place where rows are constructed. It is why every row created through
            ' NewRow, or loaded into this table, is a _760_401Row.
            Return New _760_401Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable the row type, which it uses when it creates typed row
            ' arrays.
            Return GetType(_760_401Row)
        End Function

        'INIZIO CODICE PERSONALIZZATO
        Public Overloads Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, _
                                            ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, _
                                            ByVal ChiaveMov As String, ByVal Sys_NumArc As String
                                           ) As _760_401Row
            ' Values must be passed in the constraint's column order, Sys_NumArc last. Find
            ' returns Nothing when no row matches and throws if the table has no primary key, as
            ' can happen when the columns came from a schema without one.
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, _
                                                        ChiaveCustom, ChiaveMov, Sys_NumArc
                                                        }), _760_401Row)
        End Function
        'FINE CODICE PERSONALIZZATO
#End Region

    End Class


#End Region

#Region "Riga _760_401"
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_401Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cast once in the constructor so every property can reach the typed
        ''' column accessors without another cast.
        ''' </summary>
        Private dt760_401 As _760_401DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is set by the base constructor from the builder, so the cast is valid here.
            ' Rows only come from NewRowFromBuilder of a _760_401DataTable.
            Me.dt760_401 = CType(Me.Table, _760_401DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Me(column) passes the current cell value, not the column. The column name goes
                ' along as a separate argument, and the same pattern repeats in every getter and
                ' setter below.
                Return GetFieldString(Me(Me.dt760_401.FLAGColumn), dt760_401.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The current cell value, the new value and the column name are all handed to
                ' SetField. The cell is written only through that base helper.
                Me.SetField(Me(Me.dt760_401.FLAGColumn), Value, dt760_401.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.DatVarColumn), dt760_401.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.DatVarColumn), Value, dt760_401.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.OraVarColumn), dt760_401.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.OraVarColumn), Value, dt760_401.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.FlagEditColumn), dt760_401.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.FlagEditColumn), Value, dt760_401.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.ChiavePadreDicColumn), dt760_401.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.ChiavePadreDicColumn), Value, dt760_401.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.ChiavePadreCustomColumn), dt760_401.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.ChiavePadreCustomColumn), Value, dt760_401.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.ChiavePadreMovColumn), dt760_401.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.ChiavePadreMovColumn), Value, dt760_401.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.ChiaveCustomColumn), dt760_401.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.ChiaveCustomColumn), Value, dt760_401.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.ChiaveMovColumn), dt760_401.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.ChiaveMovColumn), Value, dt760_401.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter uses GetFieldShort because the column is Int16. The setter accepts only the
        ''' values of its fixed list.
        ''' </summary>
        Public Property Calcolo() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_401.CalcoloColumn), dt760_401.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                'INIZIO CODICE PERSONALIZZATO
                If Not "0|1".Contains(Value.ToString) Then
                    ' Reached when the string form of Value is not a substring of "0|1". Since the
                    ' string form of an Int16 holds only digits and an optional minus sign, only 0
                    ' and 1 pass. For example, 5 gives "5", which is not found, so this message
                    ' shows.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_401", Value.ToString))
                    ' Leaves the property before SetField, so a refused value keeps the cell's
                    ' previous contents.
                    Exit Property
                End If
                'FINE CODICE PERSONALIZZATO
                Me.SetField(Me(Me.dt760_401.CalcoloColumn), Value, dt760_401.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property DenomDip() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.DenomDipColumn), dt760_401.DenomDipColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.DenomDipColumn), Value, dt760_401.DenomDipColumn.ColumnName)
            End Set
        End Property

        Public Property DatPart() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.DatPartColumn), dt760_401.DatPartColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.DatPartColumn), Value, dt760_401.DatPartColumn.ColumnName)
            End Set
        End Property

        Public Property DatArr() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.DatArrColumn), dt760_401.DatArrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.DatArrColumn), Value, dt760_401.DatArrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as its own Int16 column. Nothing here recomputes it when DatPart or DatArr
        ''' change.
        ''' </summary>
        Public Property NumGG() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_401.NumGGColumn), dt760_401.NumGGColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_401.NumGGColumn), Value, dt760_401.NumGGColumn.ColumnName)
            End Set
        End Property

        Public Property EstremiDoc() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.EstremiDocColumn), dt760_401.EstremiDocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.EstremiDocColumn), Value, dt760_401.EstremiDocColumn.ColumnName)
            End Set
        End Property

        Public Property CodComDest() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.CodComDestColumn), dt760_401.CodComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.CodComDestColumn), Value, dt760_401.CodComDestColumn.ColumnName)
            End Set
        End Property

        Public Property ComDest() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.ComDestColumn), dt760_401.ComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.ComDestColumn), Value, dt760_401.ComDestColumn.ColumnName)
            End Set
        End Property

        Public Property ProDest() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.ProDestColumn), dt760_401.ProDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.ProDestColumn), Value, dt760_401.ProDestColumn.ColumnName)
            End Set
        End Property

        Public Property CapDest() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.CapDestColumn), dt760_401.CapDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.CapDestColumn), Value, dt760_401.CapDestColumn.ColumnName)
            End Set
        End Property

        Public Property IndDest() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.IndDestColumn), dt760_401.IndDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.IndDestColumn), Value, dt760_401.IndDestColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as Calcolo, with the list "0|1|2".
        ''' </summary>
        Public Property Tipo() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_401.TipoColumn), dt760_401.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                'INIZIO CODICE PERSONALIZZATO
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' Only 0, 1 and 2 are substrings of "0|1|2" among Int16 string forms. For
                    ' example, 3 gives "3", which is not found, so this message shows and Exit
                    ' Property skips SetField.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_401", Value.ToString))
                    Exit Property
                End If
                'FINE CODICE PERSONALIZZATO
                Me.SetField(Me(Me.dt760_401.TipoColumn), Value, dt760_401.TipoColumn.ColumnName)
            End Set
        End Property

        Public Property Provenienza() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_401.ProvenienzaColumn), dt760_401.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_401.ProvenienzaColumn), Value, dt760_401.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last of the six primary-key columns. Changing it on a row in the table is checked
        ''' for uniqueness together with the five Chiave columns.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt760_401.Sys_NumArcColumn), dt760_401.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_401.Sys_NumArcColumn), Value, dt760_401.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read with GetFieldInt because the column is Int32. Its value normally comes from
        ''' auto-increment when the row is created, but this setter can overwrite it.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(Me.dt760_401.Sys_IdentityColumn), dt760_401.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_401.Sys_IdentityColumn), Value, dt760_401.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before Add_760_401Row, because the column refuses DBNull and has no default
        ''' value.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(Me.dt760_401.Sys_NumDicColumn), dt760_401.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_401.Sys_NumDicColumn), Value, dt760_401.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

        'INIZIO CODICE PERSONALIZZATO
        'FINE CODICE PERSONALIZZATO
    End Class


#End Region

End Class
