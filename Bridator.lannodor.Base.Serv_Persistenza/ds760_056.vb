' Defines a typed ADO.NET DataSet that holds one table, 760_056, whose typed rows expose each
' column as a property. A new instance builds the table in code through InitClass. A deserialized
' instance rebuilds the table from an XML schema string and then calls InitVars, so the dataset
' and table fields point at the live table and its columns. Row properties read cells through
' column objects cached in the table, which is why the deserialization and Clone paths both call
' InitVars after the table changes. Rows are keyed by a primary key over ChiavePadre, ChiaveCustom
' and Sys_NumArc, which FindByKey relies on, and two integer properties refuse values outside a
' fixed set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable together with the protected deserialization constructor lets the dataset pass
''' through runtime serialization. DebuggerStepThrough makes the debugger step over these members.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_056
    Inherits DataSetBase


#Region " Code Principale "

#Region " Class Member Declarations "
    ''' <summary>
    ''' Typed reference to the single table, returned by the _760_056 property. InitClass sets it,
    ''' and so does InitVars after deserialization and cloning. It is Nothing if the dataset holds
    ''' no table named 760_056.
    ''' </summary>
    Private dt760_056 As _760_056DataTable
#End Region

    ''' <summary>
    ''' A fresh dataset goes straight to InitClass, so the table, its columns and its key constraint
    ''' all exist before any caller reads the _760_056 property.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the stream carries an XmlSchema string, the table is
    ''' rebuilt from that schema; otherwise the schema is built in code, as in the public
    ''' constructor. In both branches the row data are loaded last, by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws SerializationException if there is no XmlSchema entry
        ' at all; the Nothing check below only covers an entry that holds a null string.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' The schema is parsed into a throwaway DataSet first, so its table and column
            ' definitions can be read before the typed table is built.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_056") Is Nothing) Then
                ' The typed table is created through the constructor that copies only the table
                ' name, so it starts with no columns; the Merge below supplies them.
                Me.Tables.Add(New _760_056DataTable(ds.Tables("760_056")))
            End If
            ' Copying EnforceConstraints keeps the rebuilt dataset checking rows the way the
            ' serialized one did.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merging the schema-only dataset adds to the typed table, matched by name, the
            ' columns and constraints it lacks. ReadXmlSchema loads no rows, so no data is added
            ' or duplicated at this step.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge, because only then do the columns exist; binding them
            ' earlier would leave every column field Nothing.
            InitVars()
        Else
            ' With no schema string, the table is built in code exactly as for a new instance.
            InitClass()
        End If
        ' Rows are read from the serialization info only after the table and its column fields are
        ' in place.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the dataset field to the table named 760_056 and lets that table rebind its columns.
    ''' If no such table exists, the field stays Nothing and the table step is skipped. A table with
    ''' that name that is not a _760_056DataTable makes the cast throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_056 = CType(Me.Tables("760_056"), _760_056DataTable)
        If Not (Me.dt760_056 Is Nothing) Then
            Me.dt760_056.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_056"
        ' With EnforceConstraints on, the table's unique key is checked on each row add or key
        ' change, so a duplicate key raises ConstraintException instead of being stored.
        Me.EnforceConstraints = True

        ' The table's own constructor builds all the columns and the key constraint before the
        ' table joins the dataset.
        Me.dt760_056 = New _760_056DataTable
        Me.Tables.Add(Me.dt760_056)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of design-time property serialization;
    ''' InitClass rebuilds the table in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same applies to Relations; InitClass adds no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search over the tables that compares exact runtime types, so a table of a type
    ''' derived from objtype does not match. It returns the first match, or Nothing when none
    ''' matches, including when the collection is empty.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each DTB As DataTable In Me.Tables
            ' A match is cast to DataTableBase, so objtype must name a DataTableBase subtype;
            ' matching a table of a plain DataTable type would throw InvalidCastException.
            If Object.Equals(DTB.GetType, objtype) Then
                Return CType(DTB, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up in Tables, so it reflects the
    ''' table as of the last InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property _760_056() As _760_056DataTable
        Get
            Return Me.dt760_056
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema, without rows, into a new ds760_056. InitVars then looks up
    ''' the clone's table by name, so the clone's typed property and the column fields refer to its
    ''' own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_056 = CType(MyBase.Clone, ds760_056)
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region " Tabella [760_056] "
    ''' <summary>
    ''' Typed table. Its column fields are filled by InitClass for a table built in code, or by
    ''' InitVars for one built from a schema, and rows read their cells through these fields.
    ''' Implementing IEnumerable lets For Each walk the rows directly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_056DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Class Member Declarations "
        ''' <summary>
        ''' One field per column, in the order InitClass adds the columns; each field is Nothing
        ''' until InitClass or InitVars runs.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_OP As DataColumn
        Private dcOP01Opzione As DataColumn
        Private dcOP01Revoca As DataColumn
        Private dcNFigli_I As DataColumn
        Private dcConsNaz As DataColumn
        Private dcConsMon As DataColumn
        Private dcInterpello As DataColumn
        Private dcNFigli_II As DataColumn
        Private dcOP11Opzione As DataColumn
        Private dcOP11Revoca As DataColumn
        Private dcOP11Conferma As DataColumn
        Private dcNFigli_III As DataColumn
        Private dcOP21Opzione As DataColumn
        Private dcOP21PossDoc As DataColumn
        Private dcOP21Comunicazione As DataColumn
        Private dcOP21IdRuling As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

        ''' <summary>
        ''' Builds the full schema in code first, then sets the persistence settings inherited from
        ''' DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_056")
            InitClass()

            ' The other constructor repeats these settings unchanged, so a change here must be
            ' made there too, or tables built from a schema would carry different settings from
            ' tables built in code.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0

            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the source table's name: no columns, constraints or rows are copied, and
        ''' InitClass is not called. The caller must add the columns, as the dataset does with
        ''' Merge, and then call InitVars.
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
        ''' Columns are looked up by name. A name missing from the table leaves bridator field Nothing,
        ''' and the matching property then fails at bridator first use.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcCalc_OP = Me.Columns("Calc_OP")
            Me.dcOP01Opzione = Me.Columns("OP01Opzione")
            Me.dcOP01Revoca = Me.Columns("OP01Revoca")
            Me.dcNFigli_I = Me.Columns("NFigli_I")
            Me.dcConsNaz = Me.Columns("ConsNaz")
            Me.dcConsMon = Me.Columns("ConsMon")
            Me.dcInterpello = Me.Columns("Interpello")
            Me.dcNFigli_II = Me.Columns("NFigli_II")
            Me.dcOP11Opzione = Me.Columns("OP11Opzione")
            Me.dcOP11Revoca = Me.Columns("OP11Revoca")
            Me.dcOP11Conferma = Me.Columns("OP11Conferma")
            Me.dcNFigli_III = Me.Columns("NFigli_III")
            Me.dcOP21Opzione = Me.Columns("OP21Opzione")
            Me.dcOP21PossDoc = Me.Columns("OP21PossDoc")
            Me.dcOP21Comunicazione = Me.Columns("OP21Comunicazione")
            Me.dcOP21IdRuling = Me.Columns("OP21IdRuling")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Builds every column and then the key, and the order of the Add calls fixes the table's
        ''' column order. Passing Nothing as the expression makes each column a plain stored column,
        ''' and MappingType.Element writes it as an XML element. The closing unique constraint is
        ''' created as the primary key over ChiavePadre, ChiaveCustom and Sys_NumArc, which makes
        ''' those three columns reject null and gives FindByKey the key that Rows.Find needs.
        ''' </summary>
        Private Sub InitClass()
            'costruisco le colonne per il datatable principale
            'FLAG
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes the column reject longer strings: assigning a two-character value to
            ' FLAG throws ArgumentException, so values must fit before they are set.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)

            'DatVar
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With MaxLength 6, a value of "123456" is accepted and "1234567" is refused.
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)

            'OraVar
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)

            'FlagEdit
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)

            'ChiavePadre
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The PK extended property is only a marker stored on the column for other code to
            ' read; it enforces nothing itself. Sys_NumArc is part of the key below but does not
            ' carry this marker.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadre)

            'ChiaveCustom
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)

            'Calc_OP
            Me.dcCalc_OP = New DataColumn("Calc_OP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Int16 columns have no MaxLength; their range is that of Int16, from -32768 to 32767.
            Me.Columns.Add(Me.dcCalc_OP)

            'OP01Opzione
            Me.dcOP01Opzione = New DataColumn("OP01Opzione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOP01Opzione.MaxLength = 1
            Me.Columns.Add(Me.dcOP01Opzione)

            'OP01Revoca
            Me.dcOP01Revoca = New DataColumn("OP01Revoca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOP01Revoca.MaxLength = 1
            Me.Columns.Add(Me.dcOP01Revoca)

            'NFigli_I
            Me.dcNFigli_I = New DataColumn("NFigli_I", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNFigli_I)

            'ConsNaz
            Me.dcConsNaz = New DataColumn("ConsNaz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcConsNaz.MaxLength = 1
            Me.Columns.Add(Me.dcConsNaz)

            'ConsMon
            Me.dcConsMon = New DataColumn("ConsMon", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcConsMon.MaxLength = 1
            Me.Columns.Add(Me.dcConsMon)

            'Interpello
            Me.dcInterpello = New DataColumn("Interpello", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcInterpello)

            'NFigli_II
            Me.dcNFigli_II = New DataColumn("NFigli_II", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNFigli_II)

            'OP11Opzione
            Me.dcOP11Opzione = New DataColumn("OP11Opzione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOP11Opzione.MaxLength = 1
            Me.Columns.Add(Me.dcOP11Opzione)

            'OP11Revoca
            Me.dcOP11Revoca = New DataColumn("OP11Revoca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOP11Revoca.MaxLength = 1
            Me.Columns.Add(Me.dcOP11Revoca)

            'OP11Conferma
            Me.dcOP11Conferma = New DataColumn("OP11Conferma", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOP11Conferma.MaxLength = 1
            Me.Columns.Add(Me.dcOP11Conferma)

            'NFigli_III
            Me.dcNFigli_III = New DataColumn("NFigli_III", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNFigli_III)

            'OP21Opzione
            Me.dcOP21Opzione = New DataColumn("OP21Opzione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOP21Opzione.MaxLength = 1
            Me.Columns.Add(Me.dcOP21Opzione)

            'OP21PossDoc
            Me.dcOP21PossDoc = New DataColumn("OP21PossDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOP21PossDoc.MaxLength = 1
            Me.Columns.Add(Me.dcOP21PossDoc)

            'OP21Comunicazione
            Me.dcOP21Comunicazione = New DataColumn("OP21Comunicazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOP21Comunicazione.MaxLength = 1
            Me.Columns.Add(Me.dcOP21Comunicazione)

            'OP21IdRuling
            Me.dcOP21IdRuling = New DataColumn("OP21IdRuling", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' At 14 characters, this is the widest string column in the table.
            Me.dcOP21IdRuling.MaxLength = 14
            Me.Columns.Add(Me.dcOP21IdRuling)

            'Sys_NumArc
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)

            'Sys_Identity
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity is filled automatically. With seed 1 and step 1, the first row created
            ' by NewRow in an empty table gets 1, the next gets 2, and so on, so callers need not
            ' set it.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)

            'Sys_NumDic
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and no auto-increment, so it must be set before the row is
            ' added; Rows.Add with it still null throws NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)

            'Creo il vincolo di unique key
            Me.Constraints.Add(New UniqueConstraint("Uqc760_056", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' The column accessors below return the cached fields; they are what the row properties
        ''' use to address cells.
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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_OPColumn() As DataColumn
            Get
                Return Me.dcCalc_OP
            End Get
        End Property

        Public ReadOnly Property OP01OpzioneColumn() As DataColumn
            Get
                Return Me.dcOP01Opzione
            End Get
        End Property

        Public ReadOnly Property OP01RevocaColumn() As DataColumn
            Get
                Return Me.dcOP01Revoca
            End Get
        End Property

        Public ReadOnly Property NFigli_IColumn() As DataColumn
            Get
                Return Me.dcNFigli_I
            End Get
        End Property

        Public ReadOnly Property ConsNazColumn() As DataColumn
            Get
                Return Me.dcConsNaz
            End Get
        End Property

        Public ReadOnly Property ConsMonColumn() As DataColumn
            Get
                Return Me.dcConsMon
            End Get
        End Property

        Public ReadOnly Property InterpelloColumn() As DataColumn
            Get
                Return Me.dcInterpello
            End Get
        End Property

        Public ReadOnly Property NFigli_IIColumn() As DataColumn
            Get
                Return Me.dcNFigli_II
            End Get
        End Property

        Public ReadOnly Property OP11OpzioneColumn() As DataColumn
            Get
                Return Me.dcOP11Opzione
            End Get
        End Property

        Public ReadOnly Property OP11RevocaColumn() As DataColumn
            Get
                Return Me.dcOP11Revoca
            End Get
        End Property

        Public ReadOnly Property OP11ConfermaColumn() As DataColumn
            Get
                Return Me.dcOP11Conferma
            End Get
        End Property

        Public ReadOnly Property NFigli_IIIColumn() As DataColumn
            Get
                Return Me.dcNFigli_III
            End Get
        End Property

        Public ReadOnly Property OP21OpzioneColumn() As DataColumn
            Get
                Return Me.dcOP21Opzione
            End Get
        End Property

        Public ReadOnly Property OP21PossDocColumn() As DataColumn
            Get
                Return Me.dcOP21PossDoc
            End Get
        End Property

        Public ReadOnly Property OP21ComunicazioneColumn() As DataColumn
            Get
                Return Me.dcOP21Comunicazione
            End Get
        End Property

        Public ReadOnly Property OP21IdRulingColumn() As DataColumn
            Get
                Return Me.dcOP21IdRuling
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
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Int32
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access in the order of Rows; an index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException. The cast holds because NewRowFromBuilder creates only
        ''' _760_056Row rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Int32) As _760_056Row
            Get
                Return CType(Me.Rows(index), _760_056Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The cloned table has to rebind bridator column fields, or bridator rows would read through
            ' columns that belong to the source table.
            Dim cln As _760_056DataTable = CType(MyBase.Clone, _760_056DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached. It gets its defaults and its Sys_Identity value now, but it is
        ''' not in Rows until it is passed to Add_760_056Row.
        ''' </summary>
        Public Function New_760_056Row() As _760_056Row
            Return CType(Me.NewRow, _760_056Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so no
        ''' deletion is left pending among the table's changes.
        ''' </summary>
        Public Sub Remove_760_056Row(ByVal row As _760_056Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the key constraint and the non-null columns: a second row with the same
        ''' ChiavePadre, ChiaveCustom and Sys_NumArc throws ConstraintException.
        ''' </summary>
        Public Sub Add_760_056Row(ByVal row As _760_056Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Items come back typed as Object; each one is a _760_056Row and must be cast to reach the
        ''' typed properties.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, which is how NewRow and data loading
        ''' produce _760_056Row instances instead of plain DataRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_056Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it creates typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_056Row)
        End Function

        ''' <summary>
        ''' Values must come in key order, ChiavePadre, ChiaveCustom, Sys_NumArc, matching the
        ''' primary key built in InitClass. Returns Nothing when no row matches. If the table lacks
        ''' that primary key, Rows.Find throws MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_056Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_056Row)
        End Function


    End Class

    ''' <summary>
    ''' Typed row. Each property reads or writes one cell through the owning table's column objects
    ''' and passes that column's name to the DataRowBase helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_056Row
        Inherits DataRowBase

#Region " Class Member Declarations "
        ''' <summary>
        ''' Cached owning table, set once in the constructor and used by every property.
        ''' </summary>
        Private dt760_056 As _760_056DataTable
#End Region

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The row is expected to belong to a _760_056DataTable, and every property reads bridator
            ' columns through this cached reference.
            Me.dt760_056 = CType(Me.Table, _760_056DataTable)
        End Sub

        Public Property [FLAG]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.FLAGColumn), Me.dt760_056.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the cell's current value rather than the column, together with
                ' the new value and the column name.
                Me.SetField(Me.Item(Me.dt760_056.FLAGColumn), Value, Me.dt760_056.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property [DatVar]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.DatVarColumn), Me.dt760_056.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.DatVarColumn), Value, Me.dt760_056.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property [OraVar]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.OraVarColumn), Me.dt760_056.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.OraVarColumn), Value, Me.dt760_056.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property [FlagEdit]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.FlagEditColumn), Me.dt760_056.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.FlagEditColumn), Value, Me.dt760_056.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property [ChiavePadre]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.ChiavePadreColumn), Me.dt760_056.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.ChiavePadreColumn), Value, Me.dt760_056.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property [ChiaveCustom]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.ChiaveCustomColumn), Me.dt760_056.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.ChiaveCustomColumn), Value, Me.dt760_056.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_OP can be changed through its setter only to 0 or 1.
        ''' </summary>
        Public Property [Calc_OP]() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_056.Calc_OPColumn), Me.dt760_056.Calc_OPColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The check is a substring test on the value's decimal text. A value of 1 gives
                ' "1", which is found in "0|1", so it is stored; 10 gives "10", which is not
                ' found, so it is refused. The pattern's only digits are single digits, so only 0
                ' and 1 pass.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value only shows a message box. The field keeps bridator previous
                    ' value and no exception reaches the caller, so code that sets Calc_OP cannot
                    ' tell the assignment was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_OP della tabella 760_056", Value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt760_056.Calc_OPColumn), Value, Me.dt760_056.Calc_OPColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property [OP01Opzione]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.OP01OpzioneColumn), Me.dt760_056.OP01OpzioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.OP01OpzioneColumn), Value, Me.dt760_056.OP01OpzioneColumn.ColumnName)
            End Set
        End Property

        Public Property [OP01Revoca]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.OP01RevocaColumn), Me.dt760_056.OP01RevocaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.OP01RevocaColumn), Value, Me.dt760_056.OP01RevocaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike Calc_OP and Interpello, the NFigli setters store any Int16 without a range check.
        ''' </summary>
        Public Property [NFigli_I]() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_056.NFigli_IColumn), Me.dt760_056.NFigli_IColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me.Item(Me.dt760_056.NFigli_IColumn), Value, Me.dt760_056.NFigli_IColumn.ColumnName)
            End Set
        End Property

        Public Property [ConsNaz]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.ConsNazColumn), Me.dt760_056.ConsNazColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.ConsNazColumn), Value, Me.dt760_056.ConsNazColumn.ColumnName)
            End Set
        End Property

        Public Property [ConsMon]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.ConsMonColumn), Me.dt760_056.ConsMonColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.ConsMonColumn), Value, Me.dt760_056.ConsMonColumn.ColumnName)
            End Set
        End Property

        Public Property [Interpello]() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_056.InterpelloColumn), Me.dt760_056.InterpelloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The same substring test as for Calc_OP, with three allowed values. A value of 2
                ' gives "2" and is stored. A value of 12 gives "12", which is not a substring of
                ' "0|1|2", and 3 is also refused; both only show the message box.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Interpello della tabella 760_056", Value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt760_056.InterpelloColumn), Value, Me.dt760_056.InterpelloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property [NFigli_II]() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_056.NFigli_IIColumn), Me.dt760_056.NFigli_IIColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me.Item(Me.dt760_056.NFigli_IIColumn), Value, Me.dt760_056.NFigli_IIColumn.ColumnName)
            End Set
        End Property

        Public Property [OP11Opzione]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.OP11OpzioneColumn), Me.dt760_056.OP11OpzioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.OP11OpzioneColumn), Value, Me.dt760_056.OP11OpzioneColumn.ColumnName)
            End Set
        End Property

        Public Property [OP11Revoca]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.OP11RevocaColumn), Me.dt760_056.OP11RevocaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.OP11RevocaColumn), Value, Me.dt760_056.OP11RevocaColumn.ColumnName)
            End Set
        End Property

        Public Property [OP11Conferma]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.OP11ConfermaColumn), Me.dt760_056.OP11ConfermaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.OP11ConfermaColumn), Value, Me.dt760_056.OP11ConfermaColumn.ColumnName)
            End Set
        End Property

        Public Property [NFigli_III]() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_056.NFigli_IIIColumn), Me.dt760_056.NFigli_IIIColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me.Item(Me.dt760_056.NFigli_IIIColumn), Value, Me.dt760_056.NFigli_IIIColumn.ColumnName)
            End Set
        End Property

        Public Property [OP21Opzione]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.OP21OpzioneColumn), Me.dt760_056.OP21OpzioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.OP21OpzioneColumn), Value, Me.dt760_056.OP21OpzioneColumn.ColumnName)
            End Set
        End Property

        Public Property [OP21PossDoc]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.OP21PossDocColumn), Me.dt760_056.OP21PossDocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.OP21PossDocColumn), Value, Me.dt760_056.OP21PossDocColumn.ColumnName)
            End Set
        End Property

        Public Property [OP21Comunicazione]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.OP21ComunicazioneColumn), Me.dt760_056.OP21ComunicazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.OP21ComunicazioneColumn), Value, Me.dt760_056.OP21ComunicazioneColumn.ColumnName)
            End Set
        End Property

        Public Property [OP21IdRuling]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.OP21IdRulingColumn), Me.dt760_056.OP21IdRulingColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.OP21IdRulingColumn), Value, Me.dt760_056.OP21IdRulingColumn.ColumnName)
            End Set
        End Property

        Public Property [Sys_NumArc]() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_056.Sys_NumArcColumn), Me.dt760_056.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_056.Sys_NumArcColumn), Value, Me.dt760_056.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is normally assigned by auto-increment. Setting it by hand overrides the
        ''' generated value, and because the column is not in the key, the table does not check the
        ''' new value against other rows.
        ''' </summary>
        Public Property [Sys_Identity]() As Int32
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_056.Sys_IdentityColumn), Me.dt760_056.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me.Item(Me.dt760_056.Sys_IdentityColumn), Value, Me.dt760_056.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must be set on each new row before Add_760_056Row, because its column rejects
        ''' null.
        ''' </summary>
        Public Property [Sys_NumDic]() As Int32
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_056.Sys_NumDicColumn), Me.dt760_056.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me.Item(Me.dt760_056.Sys_NumDicColumn), Value, Me.dt760_056.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

#End Region

End Class
