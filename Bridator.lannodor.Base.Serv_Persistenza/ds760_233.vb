' Defines a typed ADO.NET data set with one table of string, Int16, Int32 and Int64 columns, plus
' a typed row class whose properties read and write those columns through helper methods of the
' base row class. A new data set calls InitClass, which creates the typed table; the table's own
' InitClass then creates the columns and a three-column primary key. A deserialized data set
' instead rebuilds the table from the stored XML schema, merges in the columns and then calls
' InitVars to bind the column fields by name. Every typed row keeps a reference to its table and
' reaches each column through that table's column fields, so those fields must be bound before any
' row accessor runs, and Clone on both the data set and the table repeats that binding for the
' copy. Option Strict Off lets the code convert DataTable to DataTableBase, and numbers to Short
' or Long, at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' Typed data set holding the single table "760_233". DebuggerStepThrough makes the debugger
''' step over bridator members.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_233
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the table named "760_233" in Tables. InitClass sets it for a new data
    ''' set, and InitVars sets it again after deserialization or cloning. It stays Nothing when a
    ''' deserialized schema has no such table.
    ''' </summary>
    Private dt760_233 As _760_233DataTable

    ''' <summary>
    ''' Parameterless constructor: builds the full table, with bridator columns and unique key,
    ''' through InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The schema is read back from the "XmlSchema" entry and the
    ''' table and constraints are rebuilt from it; only then does GetSerializationData load the
    ''' serialized content, so the data finds its columns in place. No MyBase.New call is written,
    ''' so the base's parameterless constructor runs first.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws when the entry name is absent, so only a stored
        ' Nothing reaches the Else branch below. With Option Strict Off the CType to String is
        ' checked at run time.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            ' The schema is parsed into a scratch DataSet rather than into Me. This lets the typed
            ' table class be put in place first and then receive its columns through Merge.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            ' A typed table is added only when the schema names "760_233". The constructor that
            ' takes a table copies only its name, so the new table arrives with no columns or
            ' constraints.
            If ds.Tables("760_233") IsNot Nothing Then
                Tables.Add(New _760_233DataTable(ds.Tables("760_233")))
            End If
            ' Name and constraint mode come from the schema. For a data set first built by
            ' InitClass, that gives "ds760_233" and EnforceConstraints True.
            DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the scratch set's columns and constraints
            ' into the typed table of the same name, including the three-column key that FindByKey
            ' needs. The scratch set holds no rows, so preserveChanges False has nothing to act
            ' on.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge, because before it the typed table has no columns for the
            ' name lookups to find, and every column field would stay Nothing.
            Me.InitVars()

        Else
            ' With no stored schema, the table is built from code exactly as the parameterless
            ' constructor does.
            Me.InitClass()
        End If
        ' GetSerializationData reads the serialized data from info into the tables set up above,
        ' whichever branch built them.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the typed table field and, through it, the table's column fields. CType of Nothing
    ''' yields Nothing, so a data set whose Tables lacks "760_233" ends with dt760_233 Nothing
    ''' instead of failing. A table of that name that is not the typed class would make the cast
    ''' throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt760_233 = CType(Tables("760_233"), _760_233DataTable)
        If dt760_233 IsNot Nothing Then
            dt760_233.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        ' EnforceConstraints True makes the primary key and the non-null columns checked as rows
        ' are added or changed, not only when constraints are switched back on later.
        DataSetName = "ds760_233"
        Me.EnforceConstraints = True

        ' The typed constructor creates all columns and the key, so adding the table to Tables is
        ' the only step left. Afterwards dt760_233 and Tables("760_233") refer to the same object.
        dt760_233 = New _760_233DataTable()
        Me.Tables.Add(dt760_233)

    End Sub

    ''' <summary>
    ''' Returning False tells design-time code serialization not to write out the Tables collection.
    ''' The constructors recreate the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' No relations are defined in this data set. Returning False keeps design-time serialization
    ''' from writing the Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search over Tables for a table whose runtime type equals objtype exactly, so a
    ''' subclass of objtype does not match. GetType(_760_233DataTable) returns the one typed table;
    ''' GetType(DataTable) or any other type returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each t As DataTable In Tables
            If Object.Equals(t.GetType(), objtype) Then
                ' Option Strict Off allows the DataTable loop variable to be returned as
                ' DataTableBase; the conversion is done at run time when the table is returned.
                Return t
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Exposes the field bound by InitClass or InitVars. It returns Nothing for a deserialized data
    ''' set whose schema had no "760_233" table.
    ''' </summary>
    Public ReadOnly Property _760_233() As _760_233DataTable
        Get
            Return dt760_233
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone copies structure but no rows and returns an object of this runtime type,
        ' which the CType to ds760_233 relies on.
        Dim cln As ds760_233 = CType(MyBase.Clone, ds760_233)
        ' The cloned data set holds bridator own table objects. This rebinds bridator dt760_233 to the
        ' table in the clone's Tables collection, so the typed property of the clone returns
        ' the clone's table.
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table. Its InitClass defines the columns, their sizes and the key; the column
    ''' properties expose the DataColumn objects; and NewRowFromBuilder makes every row a
    ''' _760_233Row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_233DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One DataColumn reference per column. InitClass fills them as it creates the columns, and
        ''' InitVars fills them by name after Merge or Clone. Row accessors read them through the
        ''' public Column properties, so a field left Nothing makes the matching row property fail
        ''' with an exception.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_MF As DataColumn
        Private dcMF1_DaGN As DataColumn
        Private dcMF1_DaGC As DataColumn
        Private dcMF1_PerdDaGN As DataColumn
        Private dcMF1_PerdDaGC As DataColumn
        Private dcMF1_DaNF8_c3 As DataColumn
        Private dcMF1_DaNF12_c1 As DataColumn
        Private dcMF1_DaNF As DataColumn
        Private dcMF1 As DataColumn
        Private dcMF1ReddMin As DataColumn
        Private dcOpStraord As DataColumn
        Private dcSezI_TotReddRid As DataColumn
        Private dcMF7PerdNoComp As DataColumn
        Private dcMF7ReddPerd As DataColumn
        Private dcMF7ReddMin As DataColumn
        Private dcMF7ReddCompl As DataColumn
        Private dcMF8 As DataColumn
        Private dcMF9PerdNoComp As DataColumn
        Private dcMF9ReddPerd As DataColumn
        Private dcNumSezI As DataColumn
        Private dcMF1_DaGN_Rid As DataColumn
        Private dcMF1_DaGC_Rid As DataColumn
        Private dcMF1_PerdDaGN_Rid As DataColumn
        Private dcMF1_PerdDaGC_Rid As DataColumn
        Private dcMF1_DaNF8_c3_Rid As DataColumn
        Private dcMF1_DaNF12_c1_Rid As DataColumn
        Private dcMF1_DaNF_Rid As DataColumn
        Private dcReddCompl_Rid As DataColumn
        Private dcMF7PerdNoComp_Rid As DataColumn
        Private dcMF7ReddPerd_Rid As DataColumn
        Private dcMF7ReddMin_Rid As DataColumn
        Private dcMF7ReddCompl_Rid As DataColumn
        Private dcMF9PerdNoComp_Rid As DataColumn
        Private dcMF9ReddPerd_Rid As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Constructor for a new table: the table is named "760_233" and InitClass creates the
        ''' columns and key. The base properties NomeDatabase, YearForDbUnico, Schema,
        ''' OrdineAggiornamento and ProgramNs get fixed values that the other constructor repeats
        ''' word for word, so a change to one must be copied to the other.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_233")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Constructor used by deserialization. Only table.TableName is taken from the argument and
        ''' InitClass is not called, so the table has no columns or constraints until the data set's
        ''' Merge adds them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub InitVars()
            ' Columns are looked up by name, so a column absent from the table leaves bridator
            ' field Nothing. The names must match those created in InitClass or carried by the
            ' schema.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalc_MF = Columns("Calc_MF")
            dcMF1_DaGN = Columns("MF1_DaGN")
            dcMF1_DaGC = Columns("MF1_DaGC")
            dcMF1_PerdDaGN = Columns("MF1_PerdDaGN")
            dcMF1_PerdDaGC = Columns("MF1_PerdDaGC")
            dcMF1_DaNF8_c3 = Columns("MF1_DaNF8_c3")
            dcMF1_DaNF12_c1 = Columns("MF1_DaNF12_c1")
            dcMF1_DaNF = Columns("MF1_DaNF")
            dcMF1 = Columns("MF1")
            dcMF1ReddMin = Columns("MF1ReddMin")
            dcOpStraord = Columns("OpStraord")
            dcSezI_TotReddRid = Columns("SezI_TotReddRid")
            dcMF7PerdNoComp = Columns("MF7PerdNoComp")
            dcMF7ReddPerd = Columns("MF7ReddPerd")
            dcMF7ReddMin = Columns("MF7ReddMin")
            dcMF7ReddCompl = Columns("MF7ReddCompl")
            dcMF8 = Columns("MF8")
            dcMF9PerdNoComp = Columns("MF9PerdNoComp")
            dcMF9ReddPerd = Columns("MF9ReddPerd")
            dcNumSezI = Columns("NumSezI")
            dcMF1_DaGN_Rid = Columns("MF1_DaGN_Rid")
            dcMF1_DaGC_Rid = Columns("MF1_DaGC_Rid")
            dcMF1_PerdDaGN_Rid = Columns("MF1_PerdDaGN_Rid")
            dcMF1_PerdDaGC_Rid = Columns("MF1_PerdDaGC_Rid")
            dcMF1_DaNF8_c3_Rid = Columns("MF1_DaNF8_c3_Rid")
            dcMF1_DaNF12_c1_Rid = Columns("MF1_DaNF12_c1_Rid")
            dcMF1_DaNF_Rid = Columns("MF1_DaNF_Rid")
            dcReddCompl_Rid = Columns("ReddCompl_Rid")
            dcMF7PerdNoComp_Rid = Columns("MF7PerdNoComp_Rid")
            dcMF7ReddPerd_Rid = Columns("MF7ReddPerd_Rid")
            dcMF7ReddMin_Rid = Columns("MF7ReddMin_Rid")
            dcMF7ReddCompl_Rid = Columns("MF7ReddCompl_Rid")
            dcMF9PerdNoComp_Rid = Columns("MF9PerdNoComp_Rid")
            dcMF9ReddPerd_Rid = Columns("MF9ReddPerd_Rid")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Builds the schema from code. Columns are added in this order, which fixes their
        ''' ordinals. Every string column gets a MaxLength, and a DataRow rejects a longer string
        ''' with an ArgumentException; for example, "AB" is refused in FLAG, whose limit is 1. The
        ''' key constraint comes last because it needs the three column objects to exist.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            ' DatVar allows up to 6 characters and OraVar up to 4. So "1234567" in DatVar or
            ' "12345" in OraVar would be refused by the column.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is a marker that travels with the column; nothing in this
            ' class reads it, and the primary key itself is set by the constraint at the end of
            ' InitClass. Sys_NumArc is part of that key without carrying this marker.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            ' Calc_MF is Int16. The typed row's setter admits only 0, 1 and 2, but values written
            ' through Item or loaded from data bypass that check.
            dcCalc_MF = New DataColumn("Calc_MF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_MF)
            ' The Int64 columns carry no size limit beyond the range of Long, about minus to plus
            ' 9.2 times ten to the eighteenth.
            dcMF1_DaGN = New DataColumn("MF1_DaGN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1_DaGN)
            dcMF1_DaGC = New DataColumn("MF1_DaGC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1_DaGC)
            dcMF1_PerdDaGN = New DataColumn("MF1_PerdDaGN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1_PerdDaGN)
            dcMF1_PerdDaGC = New DataColumn("MF1_PerdDaGC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1_PerdDaGC)
            dcMF1_DaNF8_c3 = New DataColumn("MF1_DaNF8_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1_DaNF8_c3)
            dcMF1_DaNF12_c1 = New DataColumn("MF1_DaNF12_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1_DaNF12_c1)
            dcMF1_DaNF = New DataColumn("MF1_DaNF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1_DaNF)
            dcMF1 = New DataColumn("MF1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1)
            dcMF1ReddMin = New DataColumn("MF1ReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1ReddMin)
            ' OpStraord is a single-character string column placed between two runs of Int64
            ' columns, so "SI" would be refused here.
            dcOpStraord = New DataColumn("OpStraord", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOpStraord.MaxLength = 1
            Columns.Add(dcOpStraord)
            dcSezI_TotReddRid = New DataColumn("SezI_TotReddRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSezI_TotReddRid)
            dcMF7PerdNoComp = New DataColumn("MF7PerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF7PerdNoComp)
            dcMF7ReddPerd = New DataColumn("MF7ReddPerd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF7ReddPerd)
            dcMF7ReddMin = New DataColumn("MF7ReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF7ReddMin)
            dcMF7ReddCompl = New DataColumn("MF7ReddCompl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF7ReddCompl)
            dcMF8 = New DataColumn("MF8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF8)
            dcMF9PerdNoComp = New DataColumn("MF9PerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF9PerdNoComp)
            dcMF9ReddPerd = New DataColumn("MF9ReddPerd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF9ReddPerd)
            ' NumSezI is Int16, with a range of -32768 to 32767, and bridator setter has no value
            ' check.
            dcNumSezI = New DataColumn("NumSezI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumSezI)
            dcMF1_DaGN_Rid = New DataColumn("MF1_DaGN_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1_DaGN_Rid)
            dcMF1_DaGC_Rid = New DataColumn("MF1_DaGC_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1_DaGC_Rid)
            dcMF1_PerdDaGN_Rid = New DataColumn("MF1_PerdDaGN_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1_PerdDaGN_Rid)
            dcMF1_PerdDaGC_Rid = New DataColumn("MF1_PerdDaGC_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1_PerdDaGC_Rid)
            dcMF1_DaNF8_c3_Rid = New DataColumn("MF1_DaNF8_c3_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1_DaNF8_c3_Rid)
            dcMF1_DaNF12_c1_Rid = New DataColumn("MF1_DaNF12_c1_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1_DaNF12_c1_Rid)
            dcMF1_DaNF_Rid = New DataColumn("MF1_DaNF_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF1_DaNF_Rid)
            dcReddCompl_Rid = New DataColumn("ReddCompl_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddCompl_Rid)
            dcMF7PerdNoComp_Rid = New DataColumn("MF7PerdNoComp_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF7PerdNoComp_Rid)
            dcMF7ReddPerd_Rid = New DataColumn("MF7ReddPerd_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF7ReddPerd_Rid)
            dcMF7ReddMin_Rid = New DataColumn("MF7ReddMin_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF7ReddMin_Rid)
            dcMF7ReddCompl_Rid = New DataColumn("MF7ReddCompl_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF7ReddCompl_Rid)
            dcMF9PerdNoComp_Rid = New DataColumn("MF9PerdNoComp_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF9PerdNoComp_Rid)
            dcMF9ReddPerd_Rid = New DataColumn("MF9ReddPerd_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMF9ReddPerd_Rid)
            ' Sys_NumArc is the third key column and is limited to 3 characters, like
            ' ChiaveCustom; ChiavePadre allows 4.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity is filled automatically: with seed 1 and step 1, the first row created
            ' by NewRow gets 1, the next gets 2, and so on. AllowDBNull False means it may not be
            ' cleared. It is not part of the key.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and disallows null. While constraints are enforced, a row
            ' must get a value here before Add_760_233Row, or the add fails with
            ' NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The final True makes this unique constraint the table's primary key; it also makes
            ' the three columns non-null and is what Rows.Find in FindByKey searches. Two rows
            ' with the same ChiavePadre, ChiaveCustom and Sys_NumArc, such as "A001", "X1", "01"
            ' twice, raise a ConstraintException on the second add. String comparison follows the
            ' table's CaseSensitive setting.
            Constraints.Add(New UniqueConstraint("Uqc760_233", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' Each Column property returns the field bound in InitClass or InitVars, and is Nothing if
        ''' the table's schema lacks that column name.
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
        Public ReadOnly Property Calc_MFColumn() As DataColumn
            Get
                Return dcCalc_MF
            End Get
        End Property
        Public ReadOnly Property MF1_DaGNColumn() As DataColumn
            Get
                Return dcMF1_DaGN
            End Get
        End Property
        Public ReadOnly Property MF1_DaGCColumn() As DataColumn
            Get
                Return dcMF1_DaGC
            End Get
        End Property
        Public ReadOnly Property MF1_PerdDaGNColumn() As DataColumn
            Get
                Return dcMF1_PerdDaGN
            End Get
        End Property
        Public ReadOnly Property MF1_PerdDaGCColumn() As DataColumn
            Get
                Return dcMF1_PerdDaGC
            End Get
        End Property
        Public ReadOnly Property MF1_DaNF8_c3Column() As DataColumn
            Get
                Return dcMF1_DaNF8_c3
            End Get
        End Property
        Public ReadOnly Property MF1_DaNF12_c1Column() As DataColumn
            Get
                Return dcMF1_DaNF12_c1
            End Get
        End Property
        Public ReadOnly Property MF1_DaNFColumn() As DataColumn
            Get
                Return dcMF1_DaNF
            End Get
        End Property
        Public ReadOnly Property MF1Column() As DataColumn
            Get
                Return dcMF1
            End Get
        End Property
        Public ReadOnly Property MF1ReddMinColumn() As DataColumn
            Get
                Return dcMF1ReddMin
            End Get
        End Property
        Public ReadOnly Property OpStraordColumn() As DataColumn
            Get
                Return dcOpStraord
            End Get
        End Property
        Public ReadOnly Property SezI_TotReddRidColumn() As DataColumn
            Get
                Return dcSezI_TotReddRid
            End Get
        End Property
        Public ReadOnly Property MF7PerdNoCompColumn() As DataColumn
            Get
                Return dcMF7PerdNoComp
            End Get
        End Property
        Public ReadOnly Property MF7ReddPerdColumn() As DataColumn
            Get
                Return dcMF7ReddPerd
            End Get
        End Property
        Public ReadOnly Property MF7ReddMinColumn() As DataColumn
            Get
                Return dcMF7ReddMin
            End Get
        End Property
        Public ReadOnly Property MF7ReddComplColumn() As DataColumn
            Get
                Return dcMF7ReddCompl
            End Get
        End Property
        Public ReadOnly Property MF8Column() As DataColumn
            Get
                Return dcMF8
            End Get
        End Property
        Public ReadOnly Property MF9PerdNoCompColumn() As DataColumn
            Get
                Return dcMF9PerdNoComp
            End Get
        End Property
        Public ReadOnly Property MF9ReddPerdColumn() As DataColumn
            Get
                Return dcMF9ReddPerd
            End Get
        End Property
        Public ReadOnly Property NumSezIColumn() As DataColumn
            Get
                Return dcNumSezI
            End Get
        End Property
        Public ReadOnly Property MF1_DaGN_RidColumn() As DataColumn
            Get
                Return dcMF1_DaGN_Rid
            End Get
        End Property
        Public ReadOnly Property MF1_DaGC_RidColumn() As DataColumn
            Get
                Return dcMF1_DaGC_Rid
            End Get
        End Property
        Public ReadOnly Property MF1_PerdDaGN_RidColumn() As DataColumn
            Get
                Return dcMF1_PerdDaGN_Rid
            End Get
        End Property
        Public ReadOnly Property MF1_PerdDaGC_RidColumn() As DataColumn
            Get
                Return dcMF1_PerdDaGC_Rid
            End Get
        End Property
        Public ReadOnly Property MF1_DaNF8_c3_RidColumn() As DataColumn
            Get
                Return dcMF1_DaNF8_c3_Rid
            End Get
        End Property
        Public ReadOnly Property MF1_DaNF12_c1_RidColumn() As DataColumn
            Get
                Return dcMF1_DaNF12_c1_Rid
            End Get
        End Property
        Public ReadOnly Property MF1_DaNF_RidColumn() As DataColumn
            Get
                Return dcMF1_DaNF_Rid
            End Get
        End Property
        Public ReadOnly Property ReddCompl_RidColumn() As DataColumn
            Get
                Return dcReddCompl_Rid
            End Get
        End Property
        Public ReadOnly Property MF7PerdNoComp_RidColumn() As DataColumn
            Get
                Return dcMF7PerdNoComp_Rid
            End Get
        End Property
        Public ReadOnly Property MF7ReddPerd_RidColumn() As DataColumn
            Get
                Return dcMF7ReddPerd_Rid
            End Get
        End Property
        Public ReadOnly Property MF7ReddMin_RidColumn() As DataColumn
            Get
                Return dcMF7ReddMin_Rid
            End Get
        End Property
        Public ReadOnly Property MF7ReddCompl_RidColumn() As DataColumn
            Get
                Return dcMF7ReddCompl_Rid
            End Get
        End Property
        Public ReadOnly Property MF9PerdNoComp_RidColumn() As DataColumn
            Get
                Return dcMF9PerdNoComp_Rid
            End Get
        End Property
        Public ReadOnly Property MF9ReddPerd_RidColumn() As DataColumn
            Get
                Return dcMF9ReddPerd_Rid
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
        ''' Number of entries in Rows. This includes rows marked Deleted, which stay in the
        ''' collection until AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_233Row
            Get
                ' Rows(index) raises IndexOutOfRangeException for an index outside 0 to Count
                ' - 1. The cast holds because this table creates bridator rows through
                ' NewRowFromBuilder.
                Return CType(Rows(index), _760_233Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies columns and constraints without rows. InitVars then points the
        ''' clone's fields at the clone's own columns by name, so the clone's row accessors work on
        ''' the clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_233DataTable = CType(MyBase.Clone, _760_233DataTable)
            cln.InitVars()
            Return cln

        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always holds. The row stays detached
        ''' from Rows until Add_760_233Row, and Sys_Identity already holds its next autoincrement
        ''' value.
        ''' </summary>
        Public Function New_760_233Row() As _760_233Row
            Return CType(Me.NewRow, _760_233Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, leaving no Deleted state behind
        ''' for a later update to act on.
        ''' </summary>
        Public Sub Remove_760_233Row(ByVal row As _760_233Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add checks the row while constraints are enforced. A duplicate key raises
        ''' ConstraintException, and a null Sys_NumDic or key column raises NoNullAllowedException.
        ''' A row that already belongs to a table raises ArgumentException.
        ''' </summary>
        Public Sub Add_760_233Row(ByVal row As _760_233Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the DataRow objects of Rows as Object, so a For Each over the table yields
        ''' rows that can be cast to _760_233Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every row the table creates comes through this override, whether from NewRow or while
        ''' loading or merging data. That is why Item, New_760_233Row and FindByKey can cast to
        ''' _760_233Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_233Row(builder)
        End Function

        ''' <summary>
        ''' DataTable uses the row type when it builds arrays of rows, for example in Select, so
        ''' those arrays hold _760_233Row elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_233Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the values, in order, against the primary key set by the constraint in
        ''' InitClass, so the arguments must follow ChiavePadre, ChiaveCustom, Sys_NumArc. It
        ''' returns Nothing when no row matches, and raises MissingPrimaryKeyException if the table
        ''' has no primary key, as after a schema without it.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String) As _760_233Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_233Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reads and writes one column through the base helpers
    ''' GetFieldString, GetFieldShort, GetFieldLong, GetFieldInt and SetField, passing the current
    ''' cell value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_233Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once in the constructor to the owning table as its typed class. Every accessor goes
        ''' through it to reach the column fields.
        ''' </summary>
        Private dt760_233 As _760_233DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The row keeps bridator typed table so it can reach the column fields. Those fields
            ' must already be bound by InitClass or InitVars, or every accessor fails.
            Me.dt760_233 = CType(Me.Table, _760_233DataTable)
        End Sub

        ''' <summary>
        ''' Reads Me.Item for the column and hands both the value and the column name to
        ''' GetFieldString. What an unset cell returns is decided there.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return GetFieldString(Me.Item(dt760_233.FLAGColumn), dt760_233.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' Me.Item(...) is passed as an argument. If SetField declares that parameter
                ' ByRef, Visual Basic writes its final value back through the Item property after
                ' the call; a local copy in its place would not write back to the row.
                SetField(Me.Item(dt760_233.FLAGColumn), value, dt760_233.FLAGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatVar is capped at 6 characters by its column, so a longer value fails when SetField
        ''' stores it in the row.
        ''' </summary>
        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me.Item(dt760_233.DatVarColumn), dt760_233.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt760_233.DatVarColumn), value, dt760_233.DatVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' OraVar is capped at 4 characters by its column; the getter and setter follow the same
        ''' pattern as FLAG.
        ''' </summary>
        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me.Item(dt760_233.OraVarColumn), dt760_233.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt760_233.OraVarColumn), value, dt760_233.OraVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' FlagEdit, like FLAG, holds at most one character.
        ''' </summary>
        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me.Item(dt760_233.FlagEditColumn), dt760_233.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt760_233.FlagEditColumn), value, dt760_233.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiavePadre is a key column. Changing it on a row already in the table re-checks the
        ''' primary key, at once or at EndEdit inside BeginEdit, so a value that duplicates another
        ''' row's key raises ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As System.String
            Get
                Return GetFieldString(Me.Item(dt760_233.ChiavePadreColumn), dt760_233.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt760_233.ChiavePadreColumn), value, dt760_233.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiaveCustom is the second key column, up to 3 characters, and the same uniqueness check
        ''' as for ChiavePadre applies on every change.
        ''' </summary>
        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me.Item(dt760_233.ChiaveCustomColumn), dt760_233.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt760_233.ChiaveCustomColumn), value, dt760_233.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter applies no range test; only this setter limits Calc_MF to 0, 1 and 2. With
        ''' Option Strict Off, assigning 40000 fails with OverflowException in the conversion to
        ''' Short, before the setter's test runs.
        ''' </summary>
        Public Property Calc_MF() As System.Int16
            Get
                Return GetFieldShort(Me.Item(dt760_233.Calc_MFColumn), dt760_233.Calc_MFColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Only 0, 1 and 2 pass this test, although it is a substring search on the
                ' text "0|1|2". For example, 12 gives "12" and -1 gives "-1", and neither
                ' occurs in that text, while 3 is simply absent. A rejected value shows a
                ' modal message box and returns without storing anything. The column keeps bridator
                ' previous value and the caller gets no exception to detect the rejection.
                If Not "0|1|2".Contains(value.ToString()) Then
                    ' String.Format puts the rejected value at {0}, so assigning 3 shows a message
                    ' naming 3, the column Calc_MF and the table 760_233.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_MF della tabella 760_233", value.ToString()))
                Else
                    SetField(Me.Item(dt760_233.Calc_MFColumn), value, dt760_233.Calc_MFColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The parameterless getter is the same as the overload below with bolNegative False; how
        ''' that flag changes the result is left to GetFieldLong. The setter passes the Long to
        ''' SetField unchanged.
        ''' </summary>
        Public Property MF1_DaGN() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaGNColumn), dt760_233.MF1_DaGNColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1_DaGNColumn), value, dt760_233.MF1_DaGNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that lets the caller choose bolNegative. row.MF1_DaGN(True) reads the
        ''' same column as row.MF1_DaGN but passes True, and writes go only through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property MF1_DaGN(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaGNColumn), dt760_233.MF1_DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pair as MF1_DaGN over the MF1_DaGC column: the parameterless form passes False, and
        ''' the overload below passes the caller's flag.
        ''' </summary>
        Public Property MF1_DaGC() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaGCColumn), dt760_233.MF1_DaGCColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1_DaGCColumn), value, dt760_233.MF1_DaGCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1_DaGC(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaGCColumn), dt760_233.MF1_DaGCColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF1_PerdDaGN follows the same Long pattern. With Option Strict Off, assigning a Double
        ''' rounds to even, so 1.5 and 2.5 both store 2.
        ''' </summary>
        Public Property MF1_PerdDaGN() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_PerdDaGNColumn), dt760_233.MF1_PerdDaGNColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1_PerdDaGNColumn), value, dt760_233.MF1_PerdDaGNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1_PerdDaGN(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_PerdDaGNColumn), dt760_233.MF1_PerdDaGNColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF1_PerdDaGC follows the same read and write pattern over its own Int64 column.
        ''' </summary>
        Public Property MF1_PerdDaGC() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_PerdDaGCColumn), dt760_233.MF1_PerdDaGCColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1_PerdDaGCColumn), value, dt760_233.MF1_PerdDaGCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1_PerdDaGC(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_PerdDaGCColumn), dt760_233.MF1_PerdDaGCColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF1_DaNF8_c3 and its overload read the MF1_DaNF8_c3 column, with False or the caller's
        ''' flag.
        ''' </summary>
        Public Property MF1_DaNF8_c3() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaNF8_c3Column), dt760_233.MF1_DaNF8_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1_DaNF8_c3Column), value, dt760_233.MF1_DaNF8_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1_DaNF8_c3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaNF8_c3Column), dt760_233.MF1_DaNF8_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF1_DaNF12_c1 follows the same pattern over its own Int64 column.
        ''' </summary>
        Public Property MF1_DaNF12_c1() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaNF12_c1Column), dt760_233.MF1_DaNF12_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1_DaNF12_c1Column), value, dt760_233.MF1_DaNF12_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1_DaNF12_c1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaNF12_c1Column), dt760_233.MF1_DaNF12_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF1_DaNF and its flagged overload share the MF1_DaNF column.
        ''' </summary>
        Public Property MF1_DaNF() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaNFColumn), dt760_233.MF1_DaNFColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1_DaNFColumn), value, dt760_233.MF1_DaNFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1_DaNF(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaNFColumn), dt760_233.MF1_DaNFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF1 reads and writes the MF1 column; the overload below differs only in the flag it
        ''' passes.
        ''' </summary>
        Public Property MF1() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1Column), dt760_233.MF1Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1Column), value, dt760_233.MF1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1Column), dt760_233.MF1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF1ReddMin follows the same Long pattern over its own column.
        ''' </summary>
        Public Property MF1ReddMin() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1ReddMinColumn), dt760_233.MF1ReddMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1ReddMinColumn), value, dt760_233.MF1ReddMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1ReddMin(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1ReddMinColumn), dt760_233.MF1ReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' OpStraord is a one-character string column, so a longer value fails when stored. It has
        ''' no flagged overload, unlike the Long properties.
        ''' </summary>
        Public Property OpStraord() As System.String
            Get
                Return GetFieldString(Me.Item(dt760_233.OpStraordColumn), dt760_233.OpStraordColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt760_233.OpStraordColumn), value, dt760_233.OpStraordColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' SezI_TotReddRid follows the same Long pattern with a flagged read-only overload.
        ''' </summary>
        Public Property SezI_TotReddRid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.SezI_TotReddRidColumn), dt760_233.SezI_TotReddRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.SezI_TotReddRidColumn), value, dt760_233.SezI_TotReddRidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SezI_TotReddRid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.SezI_TotReddRidColumn), dt760_233.SezI_TotReddRidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF7PerdNoComp reads and writes its own Int64 column through GetFieldLong and SetField.
        ''' </summary>
        Public Property MF7PerdNoComp() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7PerdNoCompColumn), dt760_233.MF7PerdNoCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF7PerdNoCompColumn), value, dt760_233.MF7PerdNoCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF7PerdNoComp(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7PerdNoCompColumn), dt760_233.MF7PerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF7ReddPerd follows the same pattern; its overload passes the caller's flag.
        ''' </summary>
        Public Property MF7ReddPerd() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7ReddPerdColumn), dt760_233.MF7ReddPerdColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF7ReddPerdColumn), value, dt760_233.MF7ReddPerdColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF7ReddPerd(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7ReddPerdColumn), dt760_233.MF7ReddPerdColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF7ReddMin follows the same Long pattern over its own column.
        ''' </summary>
        Public Property MF7ReddMin() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7ReddMinColumn), dt760_233.MF7ReddMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF7ReddMinColumn), value, dt760_233.MF7ReddMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF7ReddMin(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7ReddMinColumn), dt760_233.MF7ReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF7ReddCompl follows the same Long pattern over its own column.
        ''' </summary>
        Public Property MF7ReddCompl() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7ReddComplColumn), dt760_233.MF7ReddComplColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF7ReddComplColumn), value, dt760_233.MF7ReddComplColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF7ReddCompl(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7ReddComplColumn), dt760_233.MF7ReddComplColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF8 reads and writes the MF8 column, with the flagged overload below.
        ''' </summary>
        Public Property MF8() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF8Column), dt760_233.MF8Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF8Column), value, dt760_233.MF8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF8(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF8Column), dt760_233.MF8Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF9PerdNoComp follows the same Long pattern over its own column.
        ''' </summary>
        Public Property MF9PerdNoComp() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF9PerdNoCompColumn), dt760_233.MF9PerdNoCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF9PerdNoCompColumn), value, dt760_233.MF9PerdNoCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF9PerdNoComp(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF9PerdNoCompColumn), dt760_233.MF9PerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF9ReddPerd follows the same Long pattern over its own column.
        ''' </summary>
        Public Property MF9ReddPerd() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF9ReddPerdColumn), dt760_233.MF9ReddPerdColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF9ReddPerdColumn), value, dt760_233.MF9ReddPerdColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF9ReddPerd(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF9ReddPerdColumn), dt760_233.MF9ReddPerdColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' NumSezI has no flagged overload. Assigning a wider number converts to Short before the
        ''' setter runs, so 40000 raises OverflowException there, while -32768 to 32767 pass
        ''' straight to SetField.
        ''' </summary>
        Public Property NumSezI() As System.Int16
            Get
                Return GetFieldShort(Me.Item(dt760_233.NumSezIColumn), dt760_233.NumSezIColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                SetField(Me.Item(dt760_233.NumSezIColumn), value, dt760_233.NumSezIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' MF1_DaGN_Rid uses its own column, separate from MF1_DaGN, with the same False default
        ''' and flagged overload.
        ''' </summary>
        Public Property MF1_DaGN_Rid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaGN_RidColumn), dt760_233.MF1_DaGN_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1_DaGN_RidColumn), value, dt760_233.MF1_DaGN_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1_DaGN_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaGN_RidColumn), dt760_233.MF1_DaGN_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF1_DaGC_Rid is separate from MF1_DaGC and follows the same pattern.
        ''' </summary>
        Public Property MF1_DaGC_Rid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaGC_RidColumn), dt760_233.MF1_DaGC_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1_DaGC_RidColumn), value, dt760_233.MF1_DaGC_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1_DaGC_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaGC_RidColumn), dt760_233.MF1_DaGC_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF1_PerdDaGN_Rid is separate from MF1_PerdDaGN and follows the same pattern.
        ''' </summary>
        Public Property MF1_PerdDaGN_Rid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_PerdDaGN_RidColumn), dt760_233.MF1_PerdDaGN_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1_PerdDaGN_RidColumn), value, dt760_233.MF1_PerdDaGN_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1_PerdDaGN_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_PerdDaGN_RidColumn), dt760_233.MF1_PerdDaGN_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF1_PerdDaGC_Rid is separate from MF1_PerdDaGC and follows the same pattern.
        ''' </summary>
        Public Property MF1_PerdDaGC_Rid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_PerdDaGC_RidColumn), dt760_233.MF1_PerdDaGC_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1_PerdDaGC_RidColumn), value, dt760_233.MF1_PerdDaGC_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1_PerdDaGC_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_PerdDaGC_RidColumn), dt760_233.MF1_PerdDaGC_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF1_DaNF8_c3_Rid is separate from MF1_DaNF8_c3 and follows the same pattern.
        ''' </summary>
        Public Property MF1_DaNF8_c3_Rid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaNF8_c3_RidColumn), dt760_233.MF1_DaNF8_c3_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1_DaNF8_c3_RidColumn), value, dt760_233.MF1_DaNF8_c3_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1_DaNF8_c3_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaNF8_c3_RidColumn), dt760_233.MF1_DaNF8_c3_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF1_DaNF12_c1_Rid is separate from MF1_DaNF12_c1 and follows the same pattern.
        ''' </summary>
        Public Property MF1_DaNF12_c1_Rid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaNF12_c1_RidColumn), dt760_233.MF1_DaNF12_c1_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1_DaNF12_c1_RidColumn), value, dt760_233.MF1_DaNF12_c1_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1_DaNF12_c1_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaNF12_c1_RidColumn), dt760_233.MF1_DaNF12_c1_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF1_DaNF_Rid is separate from MF1_DaNF and follows the same pattern.
        ''' </summary>
        Public Property MF1_DaNF_Rid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaNF_RidColumn), dt760_233.MF1_DaNF_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF1_DaNF_RidColumn), value, dt760_233.MF1_DaNF_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF1_DaNF_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF1_DaNF_RidColumn), dt760_233.MF1_DaNF_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ReddCompl_Rid has no counterpart column without the suffix in this table; otherwise it
        ''' follows the same Long pattern.
        ''' </summary>
        Public Property ReddCompl_Rid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.ReddCompl_RidColumn), dt760_233.ReddCompl_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.ReddCompl_RidColumn), value, dt760_233.ReddCompl_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddCompl_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.ReddCompl_RidColumn), dt760_233.ReddCompl_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF7PerdNoComp_Rid is separate from MF7PerdNoComp and follows the same pattern.
        ''' </summary>
        Public Property MF7PerdNoComp_Rid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7PerdNoComp_RidColumn), dt760_233.MF7PerdNoComp_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF7PerdNoComp_RidColumn), value, dt760_233.MF7PerdNoComp_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF7PerdNoComp_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7PerdNoComp_RidColumn), dt760_233.MF7PerdNoComp_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF7ReddPerd_Rid is separate from MF7ReddPerd and follows the same pattern.
        ''' </summary>
        Public Property MF7ReddPerd_Rid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7ReddPerd_RidColumn), dt760_233.MF7ReddPerd_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF7ReddPerd_RidColumn), value, dt760_233.MF7ReddPerd_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF7ReddPerd_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7ReddPerd_RidColumn), dt760_233.MF7ReddPerd_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF7ReddMin_Rid is separate from MF7ReddMin and follows the same pattern.
        ''' </summary>
        Public Property MF7ReddMin_Rid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7ReddMin_RidColumn), dt760_233.MF7ReddMin_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF7ReddMin_RidColumn), value, dt760_233.MF7ReddMin_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF7ReddMin_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7ReddMin_RidColumn), dt760_233.MF7ReddMin_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF7ReddCompl_Rid is separate from MF7ReddCompl and follows the same pattern.
        ''' </summary>
        Public Property MF7ReddCompl_Rid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7ReddCompl_RidColumn), dt760_233.MF7ReddCompl_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF7ReddCompl_RidColumn), value, dt760_233.MF7ReddCompl_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF7ReddCompl_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF7ReddCompl_RidColumn), dt760_233.MF7ReddCompl_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF9PerdNoComp_Rid is separate from MF9PerdNoComp and follows the same pattern.
        ''' </summary>
        Public Property MF9PerdNoComp_Rid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF9PerdNoComp_RidColumn), dt760_233.MF9PerdNoComp_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF9PerdNoComp_RidColumn), value, dt760_233.MF9PerdNoComp_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF9PerdNoComp_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF9PerdNoComp_RidColumn), dt760_233.MF9PerdNoComp_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MF9ReddPerd_Rid is separate from MF9ReddPerd and follows the same pattern.
        ''' </summary>
        Public Property MF9ReddPerd_Rid() As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF9ReddPerd_RidColumn), dt760_233.MF9ReddPerd_RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                SetField(Me.Item(dt760_233.MF9ReddPerd_RidColumn), value, dt760_233.MF9ReddPerd_RidColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MF9ReddPerd_Rid(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldLong(Me.Item(dt760_233.MF9ReddPerd_RidColumn), dt760_233.MF9ReddPerd_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumArc is the third key column, up to 3 characters. Changing it re-checks the
        ''' primary key, so a value that repeats another row's full key raises ConstraintException.
        ''' </summary>
        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me.Item(dt760_233.Sys_NumArcColumn), dt760_233.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                SetField(Me.Item(dt760_233.Sys_NumArcColumn), value, dt760_233.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column is not ReadOnly, so writing here replaces the autoincrement value.
        ''' AllowDBNull False means the value cannot be cleared.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me.Item(dt760_233.Sys_IdentityColumn), dt760_233.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                SetField(Me.Item(dt760_233.Sys_IdentityColumn), value, dt760_233.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic must be set before the row is added, because its column allows no null and
        ''' has no default.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me.Item(dt760_233.Sys_NumDicColumn), dt760_233.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                SetField(Me.Item(dt760_233.Sys_NumDicColumn), value, dt760_233.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
