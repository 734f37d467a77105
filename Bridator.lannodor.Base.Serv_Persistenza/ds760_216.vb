' Defines a typed DataSet with one table, 760_216, together with the typed table and row classes
' for it. A new set builds its schema in code: the table constructor adds every column and a
' primary-key constraint on ChiavePadre, and the set and table keep fields that point at those
' objects. The serialization constructor instead rebuilds the schema from a stored XML string and
' merges it in. It then calls InitVars to find the table and its columns again by name, and Clone
' does the same rebinding. A row reaches its values only through the column fields of its owning
' table, handing each raw value and the column name to helpers of the base row class.
Option Strict Off
Option Explicit On

Imports System.Xml
Imports System.IO
Imports System.Data
Imports System.Data.Common
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization


Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Serializable lets the set be written by binary serialization, which restores it through the
''' protected constructor below. DebuggerStepThrough makes the debugger step over the members of
''' this class instead of into them.
''' </summary>
<Serializable(), _
DebuggerStepThrough()> _
Public Class ds760_216
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' Holds the single typed table. InitClass sets it for a new instance, and InitVars sets it
    ''' again after deserialization or cloning. The _760_216 property returns it. It stays Nothing
    ''' when the schema read during deserialization has no table named 760_216.
    ''' </summary>
    Private dt760_216 As _760_216DataTable


    ''' <summary>
    ''' A fresh instance builds bridator schema in code: one typed table with all bridator columns and the
    ''' unique key on ChiavePadre.
    ''' </summary>
    Public Sub New()
        ' Only InitClass runs here, with no InitVars call. InitClass assigns the table field
        ' directly from the table it creates, so there is nothing to look up by name.
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Entry point for deserialization. When the stream carries an XmlSchema string, the table and
    ''' its columns come from that schema rather than from code. Without one, the set is built as
    ''' for a new instance. In both cases the data itself is read afterwards by the base method.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        ' GetValue throws if the XmlSchema entry is missing from the stream. A stored null passes
        ' through CStr as Nothing and leads to the Else branch.
        Dim mySchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (mySchema Is Nothing) Then
            ' Scratch set used only to parse the stored schema. Its tables are merged into this
            ' set and the scratch set itself is not kept.
            Dim ds As New DataSet
            Dim reader As New XmlTextReader(New StringReader(mySchema))
            ' With Prohibit, the reader throws on any DTD in the schema text instead of processing
            ' it, so such a schema ends deserialization with an exception.
            reader.DtdProcessing = DtdProcessing.Prohibit
            ' Reads only the schema: tables, columns and constraints, without any rows.
            ds.ReadXmlSchema(reader)
            ' The typed table is added empty, with only the source table's name and none of
            ' bridator columns. The Merge below fills in the columns, so the typed table must be in
            ' Tables before the merge.
            If (Not (ds.Tables("760_216")) Is Nothing) Then Me.Tables.Add(New _760_216DataTable(ds.Tables("760_216")))
            ' The name and the constraint setting are copied before the merge. The merge therefore
            ' runs under the stored EnforceConstraints value rather than the default of True.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is False, and MissingSchemaAction.Add adds every column, constraint
            ' and table of the parsed schema that this set lacks. Any table other than 760_216 in
            ' that schema arrives as a plain DataTable, because only 760_216 was added beforehand
            ' in typed form.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This call must come after the merge. Before it, the typed table had no columns, so
            ' binding by name would have left every column field Nothing.
            Me.InitVars()
        Else
            ' With no schema in the stream, the table and its columns are built in code exactly as
            ' the public constructor builds them.
            Me.InitClass()
        End If
        ' Runs last, with the table and bridator column fields already bound.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Finds the table again by the fixed name 760_216 and then lets the table rebind its own
    ''' column fields. The CType cast throws if a table of that name exists but is not a
    ''' _760_216DataTable. If there is no such table, the field becomes Nothing and the column
    ''' rebinding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_216 = CType(Me.Tables("760_216"), _760_216DataTable)
        If (Not (Me.dt760_216) Is Nothing) Then Me.dt760_216.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the schema in code for a new instance. The table is created and added here, and
    ''' it has bridator columns and unique key before any row can be added.
    ''' </summary>
    Private Sub InitClass()


        ' The set name is a constant. With EnforceConstraints True, the primary key on ChiavePadre
        ' is checked each time a row is added or its key changes.
        DataSetName = "ds760_216"
        EnforceConstraints = True


        ' The table constructor runs bridator own InitClass, so the columns exist before the table
        ' joins the data set.
        Me.dt760_216 = New _760_216DataTable
        ' Adding the table to Tables attaches it to this set. From then on the table takes its
        ' CaseSensitive and Locale settings from the set unless they are set on the table itself.
        Me.Tables.Add(Me.dt760_216)

    End Sub

    ''' <summary>
    ''' Returning False keeps design-time serialization from writing out the Tables collection. The
    ''' constructors recreate the table instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' No relations are defined in this set, and returning False keeps the Relations collection out
    ''' of design-time serialization as well.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in order and returns the first one whose runtime type is exactly objtype,
    ''' or Nothing if none matches. A table of a derived type does not match. For example,
    ''' GetType(_760_216DataTable) finds the typed table, while GetType(DataTable) matches only a
    ''' plain table and never the typed one.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tb As DataTable

        For Each tb In Me.Tables
            If Object.Equals(tb.GetType, objtype) Then
                ' The match is held as a DataTable but returned as DataTableBase. Option Strict
                ' Off allows this narrowing conversion at run time, where it throws if the matched
                ' table does not derive from DataTableBase.
                Return tb
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up in Tables again, so it shows
    ''' whatever the last InitClass or InitVars call assigned.
    ''' </summary>
    Public ReadOnly Property _760_216() As _760_216DataTable
        Get
            Return Me.dt760_216
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        ' The base Clone copies the structure but no rows. The result is cast back to this type so
        ' that InitVars can run on it.
        Dim ds As ds760_216 = CType(MyBase.Clone, ds760_216)
        ' Points the clone's table and column fields at the clone's own objects, so its typed
        ' accessors do not rely on what they held after the structural copy.
        ds.InitVars()
        Return ds
    End Function

    ''' <summary>
    ''' Typed table for 760_216. It keeps one field per column, exposes each through a read-only
    ''' property, creates typed rows, looks rows up by ChiavePadre, and enumerates its rows through
    ''' IEnumerable.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_216DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field caches one DataColumn of this table. InitClass creates them, InitVars
        ''' finds them again by name after a merge or clone, and the row properties read them on
        ''' every access.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcAccIrp As DataColumn
        Private dcIAccIrp As DataColumn
        Private dcIIAccIrp As DataColumn
        Private dcE_IrpLF24 As DataColumn
        Private dcE_MinAccIrp As DataColumn
        Private dcE_MinAccIrpI As DataColumn
        Private dcE_MinAccIrpII As DataColumn
        Private dcE_LimAcc As DataColumn
        Private dcCalcAccII As DataColumn
        Private dcRivAgr As DataColumn
        Private dcRivDom As DataColumn
        Private dcRivCat As DataColumn
        Private dcAccQ As DataColumn
        Private dcIAccQ As DataColumn
        Private dcIIAccQ As DataColumn
        Private dcE_MinAccQ As DataColumn
        Private dcE_MinAccQI As DataColumn
        Private dcE_MinAccQII As DataColumn
        Private dcE_LimRimbQ As DataColumn
        Private dcE_LimAltImp As DataColumn
        Private dcR1_TonnDa As DataColumn
        Private dcR1_TonnA As DataColumn
        Private dcR1_TonnCoeff As DataColumn
        Private dcR2_TonnDa As DataColumn
        Private dcR2_TonnA As DataColumn
        Private dcR2_TonnCoeff As DataColumn
        Private dcR3_TonnDa As DataColumn
        Private dcR3_TonnA As DataColumn
        Private dcR3_TonnCoeff As DataColumn
        Private dcR4_TonnDa As DataColumn
        Private dcR4_TonnA As DataColumn
        Private dcR4_TonnCoeff As DataColumn
        Private dcFiller11 As DataColumn
        Private dcE_LimIrap As DataColumn
        Private dcRQ1_Da As DataColumn
        Private dcRQ1_A As DataColumn
        Private dcRQ1_Coeff As DataColumn
        Private dcRQ2_Da As DataColumn
        Private dcRQ2_A As DataColumn
        Private dcRQ2_Coeff As DataColumn
        Private dcRQ3_Da As DataColumn
        Private dcRQ3_A As DataColumn
        Private dcRQ3_Coeff As DataColumn
        Private dcFiller01 As DataColumn
        Private dcFiller02 As DataColumn
        Private dcFiller03 As DataColumn
        Private dcFiller04 As DataColumn
        Private dcFiller05 As DataColumn
        Private dcFiller06 As DataColumn
        Private dcFiller07 As DataColumn
        Private dcFiller08 As DataColumn
        Private dcFiller09 As DataColumn
        Private dcE_LimRimbAltreImp As DataColumn
        Private dcRivDomAgrNOColt As DataColumn
        Private dcFiller10 As DataColumn
        Private dcR1_RicDa As DataColumn
        Private dcR1_RicA As DataColumn
        Private dcR1_RicDed As DataColumn
        Private dcR2_RicDa As DataColumn
        Private dcR2_RicA As DataColumn
        Private dcR2_RicDed As DataColumn
        Private dcR3_RicDa As DataColumn
        Private dcR3_RicA As DataColumn
        Private dcR3_RicDed As DataColumn
        ''' <summary>
        ''' Int32 auto-increment column. Apart from ChiavePadre, which refuses null because it is
        ''' the primary key, it is the only column that never accepts null.
        ''' </summary>
        Private dcSys_Identity As DataColumn


        ''' <summary>
        ''' Constructor for a table built in code. The base constructor fixes the table name, and
        ''' InitClass adds the columns and the key before the five settings below are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_216")
            Me.InitClass()


            ' These five values are assigned to members of the base table class. The other
            ' constructor assigns the same values, so a table rebuilt during deserialization
            ' carries the same settings as one built in code.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Used only by the serialization constructor of the set. It takes nothing from the given
        ''' table except its name, so this table has no columns until the set's Merge adds them.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)


            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub



        ''' <summary>
        ''' Looks each column up by name in the current Columns collection. A name that is
        ''' absent leaves bridator field Nothing, with no error here. The error shows up later, in
        ''' the first row accessor that uses that field.
        ''' </summary>
        Friend Sub InitVars()
            ' The names here must match the names used in InitClass character for character. A
            ' column renamed in only one of the two places keeps working on freshly built tables
            ' but leaves its field Nothing after deserialization or cloning.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcAccIrp = MyBase.Columns("AccIrp")
            Me.dcIAccIrp = MyBase.Columns("IAccIrp")
            Me.dcIIAccIrp = MyBase.Columns("IIAccIrp")
            Me.dcE_IrpLF24 = MyBase.Columns("E_IrpLF24")
            Me.dcE_MinAccIrp = MyBase.Columns("E_MinAccIrp")
            Me.dcE_MinAccIrpI = MyBase.Columns("E_MinAccIrpI")
            Me.dcE_MinAccIrpII = MyBase.Columns("E_MinAccIrpII")
            Me.dcE_LimAcc = MyBase.Columns("E_LimAcc")
            Me.dcCalcAccII = MyBase.Columns("CalcAccII")
            Me.dcRivAgr = MyBase.Columns("RivAgr")
            Me.dcRivDom = MyBase.Columns("RivDom")
            Me.dcRivCat = MyBase.Columns("RivCat")
            Me.dcAccQ = MyBase.Columns("AccQ")
            Me.dcIAccQ = MyBase.Columns("IAccQ")
            Me.dcIIAccQ = MyBase.Columns("IIAccQ")
            Me.dcE_MinAccQ = MyBase.Columns("E_MinAccQ")
            Me.dcE_MinAccQI = MyBase.Columns("E_MinAccQI")
            Me.dcE_MinAccQII = MyBase.Columns("E_MinAccQII")
            Me.dcE_LimRimbQ = MyBase.Columns("E_LimRimbQ")
            Me.dcE_LimAltImp = MyBase.Columns("E_LimAltImp")
            Me.dcR1_TonnDa = MyBase.Columns("R1_TonnDa")
            Me.dcR1_TonnA = MyBase.Columns("R1_TonnA")
            Me.dcR1_TonnCoeff = MyBase.Columns("R1_TonnCoeff")
            Me.dcR2_TonnDa = MyBase.Columns("R2_TonnDa")
            Me.dcR2_TonnA = MyBase.Columns("R2_TonnA")
            Me.dcR2_TonnCoeff = MyBase.Columns("R2_TonnCoeff")
            Me.dcR3_TonnDa = MyBase.Columns("R3_TonnDa")
            Me.dcR3_TonnA = MyBase.Columns("R3_TonnA")
            Me.dcR3_TonnCoeff = MyBase.Columns("R3_TonnCoeff")
            Me.dcR4_TonnDa = MyBase.Columns("R4_TonnDa")
            Me.dcR4_TonnA = MyBase.Columns("R4_TonnA")
            Me.dcR4_TonnCoeff = MyBase.Columns("R4_TonnCoeff")
            Me.dcFiller11 = MyBase.Columns("Filler11")
            Me.dcE_LimIrap = MyBase.Columns("E_LimIrap")
            Me.dcRQ1_Da = MyBase.Columns("RQ1_Da")
            Me.dcRQ1_A = MyBase.Columns("RQ1_A")
            Me.dcRQ1_Coeff = MyBase.Columns("RQ1_Coeff")
            Me.dcRQ2_Da = MyBase.Columns("RQ2_Da")
            Me.dcRQ2_A = MyBase.Columns("RQ2_A")
            Me.dcRQ2_Coeff = MyBase.Columns("RQ2_Coeff")
            Me.dcRQ3_Da = MyBase.Columns("RQ3_Da")
            Me.dcRQ3_A = MyBase.Columns("RQ3_A")
            Me.dcRQ3_Coeff = MyBase.Columns("RQ3_Coeff")
            Me.dcFiller01 = MyBase.Columns("Filler01")
            Me.dcFiller02 = MyBase.Columns("Filler02")
            Me.dcFiller03 = MyBase.Columns("Filler03")
            Me.dcFiller04 = MyBase.Columns("Filler04")
            Me.dcFiller05 = MyBase.Columns("Filler05")
            Me.dcFiller06 = MyBase.Columns("Filler06")
            Me.dcFiller07 = MyBase.Columns("Filler07")
            Me.dcFiller08 = MyBase.Columns("Filler08")
            Me.dcFiller09 = MyBase.Columns("Filler09")
            Me.dcE_LimRimbAltreImp = MyBase.Columns("E_LimRimbAltreImp")
            Me.dcRivDomAgrNOColt = MyBase.Columns("RivDomAgrNOColt")
            Me.dcFiller10 = MyBase.Columns("Filler10")
            Me.dcR1_RicDa = MyBase.Columns("R1_RicDa")
            Me.dcR1_RicA = MyBase.Columns("R1_RicA")
            Me.dcR1_RicDed = MyBase.Columns("R1_RicDed")
            Me.dcR2_RicDa = MyBase.Columns("R2_RicDa")
            Me.dcR2_RicA = MyBase.Columns("R2_RicA")
            Me.dcR2_RicDed = MyBase.Columns("R2_RicDed")
            Me.dcR3_RicDa = MyBase.Columns("R3_RicDa")
            Me.dcR3_RicA = MyBase.Columns("R3_RicA")
            Me.dcR3_RicDed = MyBase.Columns("R3_RicDed")
            ' Only the names matter in this method, not the order. Sys_Identity is looked up last
            ' simply because it is the last column added in InitClass.
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order, which decides their ordinal positions, and then
        ''' adds the key. Each column is created with MappingType.Element, so it is written as a
        ''' child element when the table is saved as XML.
        ''' </summary>
        Private Sub InitClass()


            ' A string column with a MaxLength rejects longer text when the value is assigned, by
            ' throwing an ArgumentException. For FLAG, with a limit of 1, a two-character value
            ' fails.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            ' DatVar allows at most 6 characters and OraVar, below, at most 4. Nothing here checks
            ' their content, only their length.
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            ' ChiavePadre allows at most 3 characters, so a four-character value is rejected when
            ' it is assigned.
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 3
            ' The PK extended property only tags the column, and nothing in this file reads it.
            ' The real key comes from the UniqueConstraint added at the end of this method.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            ' None of the numeric columns has a default value, so each one starts as DBNull in a
            ' new row until a value is assigned.
            Me.dcAccIrp = New DataColumn("AccIrp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccIrp)
            Me.dcIAccIrp = New DataColumn("IAccIrp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIAccIrp)
            Me.dcIIAccIrp = New DataColumn("IIAccIrp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIIAccIrp)
            Me.dcE_IrpLF24 = New DataColumn("E_IrpLF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_IrpLF24)
            Me.dcE_MinAccIrp = New DataColumn("E_MinAccIrp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_MinAccIrp)
            Me.dcE_MinAccIrpI = New DataColumn("E_MinAccIrpI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_MinAccIrpI)
            Me.dcE_MinAccIrpII = New DataColumn("E_MinAccIrpII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_MinAccIrpII)
            Me.dcE_LimAcc = New DataColumn("E_LimAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_LimAcc)
            ' CalcAccII is the only Int16 column, and its row setter accepts only the values 0 and
            ' 1.
            Me.dcCalcAccII = New DataColumn("CalcAccII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcAccII)
            Me.dcRivAgr = New DataColumn("RivAgr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRivAgr)
            Me.dcRivDom = New DataColumn("RivDom", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRivDom)
            Me.dcRivCat = New DataColumn("RivCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRivCat)
            Me.dcAccQ = New DataColumn("AccQ", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccQ)
            Me.dcIAccQ = New DataColumn("IAccQ", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIAccQ)
            Me.dcIIAccQ = New DataColumn("IIAccQ", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIIAccQ)
            Me.dcE_MinAccQ = New DataColumn("E_MinAccQ", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_MinAccQ)
            Me.dcE_MinAccQI = New DataColumn("E_MinAccQI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_MinAccQI)
            Me.dcE_MinAccQII = New DataColumn("E_MinAccQII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_MinAccQII)
            Me.dcE_LimRimbQ = New DataColumn("E_LimRimbQ", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_LimRimbQ)
            Me.dcE_LimAltImp = New DataColumn("E_LimAltImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_LimAltImp)
            ' The four tonnage brackets store their "Da" and "A" bounds as Int64 and their
            ' coefficients as Decimal. Nothing here checks that a lower bound is below bridator
            ' upper bound or that brackets do not overlap.
            Me.dcR1_TonnDa = New DataColumn("R1_TonnDa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_TonnDa)
            Me.dcR1_TonnA = New DataColumn("R1_TonnA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_TonnA)
            Me.dcR1_TonnCoeff = New DataColumn("R1_TonnCoeff", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_TonnCoeff)
            Me.dcR2_TonnDa = New DataColumn("R2_TonnDa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_TonnDa)
            Me.dcR2_TonnA = New DataColumn("R2_TonnA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_TonnA)
            Me.dcR2_TonnCoeff = New DataColumn("R2_TonnCoeff", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_TonnCoeff)
            Me.dcR3_TonnDa = New DataColumn("R3_TonnDa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_TonnDa)
            Me.dcR3_TonnA = New DataColumn("R3_TonnA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_TonnA)
            Me.dcR3_TonnCoeff = New DataColumn("R3_TonnCoeff", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_TonnCoeff)
            Me.dcR4_TonnDa = New DataColumn("R4_TonnDa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_TonnDa)
            Me.dcR4_TonnA = New DataColumn("R4_TonnA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_TonnA)
            Me.dcR4_TonnCoeff = New DataColumn("R4_TonnCoeff", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR4_TonnCoeff)
            ' Filler11 is added between the tonnage brackets and E_LimIrap rather than next to
            ' Filler01 to Filler10, and its ordinal follows from that position.
            Me.dcFiller11 = New DataColumn("Filler11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller11)
            Me.dcE_LimIrap = New DataColumn("E_LimIrap", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_LimIrap)
            ' The bounds of the RQ brackets are Decimal, unlike the Int64 bounds of the tonnage
            ' brackets above, so they can hold fractional values.
            Me.dcRQ1_Da = New DataColumn("RQ1_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRQ1_Da)
            Me.dcRQ1_A = New DataColumn("RQ1_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRQ1_A)
            Me.dcRQ1_Coeff = New DataColumn("RQ1_Coeff", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRQ1_Coeff)
            Me.dcRQ2_Da = New DataColumn("RQ2_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRQ2_Da)
            Me.dcRQ2_A = New DataColumn("RQ2_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRQ2_A)
            Me.dcRQ2_Coeff = New DataColumn("RQ2_Coeff", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRQ2_Coeff)
            Me.dcRQ3_Da = New DataColumn("RQ3_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRQ3_Da)
            Me.dcRQ3_A = New DataColumn("RQ3_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRQ3_A)
            Me.dcRQ3_Coeff = New DataColumn("RQ3_Coeff", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRQ3_Coeff)
            ' Filler01 to Filler09 are plain Decimal columns with no length limit, default value
            ' or constraint.
            Me.dcFiller01 = New DataColumn("Filler01", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller01)
            Me.dcFiller02 = New DataColumn("Filler02", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller02)
            Me.dcFiller03 = New DataColumn("Filler03", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller03)
            Me.dcFiller04 = New DataColumn("Filler04", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller04)
            Me.dcFiller05 = New DataColumn("Filler05", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller05)
            Me.dcFiller06 = New DataColumn("Filler06", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller06)
            Me.dcFiller07 = New DataColumn("Filler07", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller07)
            Me.dcFiller08 = New DataColumn("Filler08", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller08)
            Me.dcFiller09 = New DataColumn("Filler09", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller09)
            Me.dcE_LimRimbAltreImp = New DataColumn("E_LimRimbAltreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcE_LimRimbAltreImp)
            Me.dcRivDomAgrNOColt = New DataColumn("RivDomAgrNOColt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRivDomAgrNOColt)
            Me.dcFiller10 = New DataColumn("Filler10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller10)
            ' All three Ric brackets are Decimal, their Da and A bounds included.
            Me.dcR1_RicDa = New DataColumn("R1_RicDa", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_RicDa)
            Me.dcR1_RicA = New DataColumn("R1_RicA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_RicA)
            Me.dcR1_RicDed = New DataColumn("R1_RicDed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_RicDed)
            Me.dcR2_RicDa = New DataColumn("R2_RicDa", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_RicDa)
            Me.dcR2_RicA = New DataColumn("R2_RicA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_RicA)
            Me.dcR2_RicDed = New DataColumn("R2_RicDed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_RicDed)
            Me.dcR3_RicDa = New DataColumn("R3_RicDa", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_RicDa)
            Me.dcR3_RicA = New DataColumn("R3_RicA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_RicA)
            Me.dcR3_RicDed = New DataColumn("R3_RicDed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR3_RicDed)
            ' With seed 1 and step 1, the first row created by NewRow in this table instance gets
            ' 1, the next gets 2, and so on.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull is False, but the counter fills the column when a row is created, so a
            ' new row does not need a value assigned to it.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' The last argument, True, makes this constraint the primary key. That also makes
            ' ChiavePadre refuse nulls and lets FindByKey use Rows.Find. While EnforceConstraints
            ' is True, adding a second row with a key that is already present throws a
            ' ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_216", New DataColumn() {Me.dcChiavePadre}, True))

        End Sub



        '------------- Column Access -----------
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
        ''' <summary>
        ''' This is the column behind the primary key and FindByKey. Its values must be unique and
        ''' not null in every row that has been added to the table.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property AccIrpColumn() As DataColumn
            Get
                Return dcAccIrp
            End Get
        End Property
        Public ReadOnly Property IAccIrpColumn() As DataColumn
            Get
                Return dcIAccIrp
            End Get
        End Property
        Public ReadOnly Property IIAccIrpColumn() As DataColumn
            Get
                Return dcIIAccIrp
            End Get
        End Property
        Public ReadOnly Property E_IrpLF24Column() As DataColumn
            Get
                Return dcE_IrpLF24
            End Get
        End Property
        Public ReadOnly Property E_MinAccIrpColumn() As DataColumn
            Get
                Return dcE_MinAccIrp
            End Get
        End Property
        Public ReadOnly Property E_MinAccIrpIColumn() As DataColumn
            Get
                Return dcE_MinAccIrpI
            End Get
        End Property
        Public ReadOnly Property E_MinAccIrpIIColumn() As DataColumn
            Get
                Return dcE_MinAccIrpII
            End Get
        End Property
        Public ReadOnly Property E_LimAccColumn() As DataColumn
            Get
                Return dcE_LimAcc
            End Get
        End Property
        ''' <summary>
        ''' Returns the Int16 column whose row setter restricts values to 0 and 1.
        ''' </summary>
        Public ReadOnly Property CalcAccIIColumn() As DataColumn
            Get
                Return dcCalcAccII
            End Get
        End Property
        Public ReadOnly Property RivAgrColumn() As DataColumn
            Get
                Return dcRivAgr
            End Get
        End Property
        Public ReadOnly Property RivDomColumn() As DataColumn
            Get
                Return dcRivDom
            End Get
        End Property
        Public ReadOnly Property RivCatColumn() As DataColumn
            Get
                Return dcRivCat
            End Get
        End Property
        Public ReadOnly Property AccQColumn() As DataColumn
            Get
                Return dcAccQ
            End Get
        End Property
        Public ReadOnly Property IAccQColumn() As DataColumn
            Get
                Return dcIAccQ
            End Get
        End Property
        Public ReadOnly Property IIAccQColumn() As DataColumn
            Get
                Return dcIIAccQ
            End Get
        End Property
        Public ReadOnly Property E_MinAccQColumn() As DataColumn
            Get
                Return dcE_MinAccQ
            End Get
        End Property
        Public ReadOnly Property E_MinAccQIColumn() As DataColumn
            Get
                Return dcE_MinAccQI
            End Get
        End Property
        Public ReadOnly Property E_MinAccQIIColumn() As DataColumn
            Get
                Return dcE_MinAccQII
            End Get
        End Property
        Public ReadOnly Property E_LimRimbQColumn() As DataColumn
            Get
                Return dcE_LimRimbQ
            End Get
        End Property
        Public ReadOnly Property E_LimAltImpColumn() As DataColumn
            Get
                Return dcE_LimAltImp
            End Get
        End Property
        Public ReadOnly Property R1_TonnDaColumn() As DataColumn
            Get
                Return dcR1_TonnDa
            End Get
        End Property
        Public ReadOnly Property R1_TonnAColumn() As DataColumn
            Get
                Return dcR1_TonnA
            End Get
        End Property
        Public ReadOnly Property R1_TonnCoeffColumn() As DataColumn
            Get
                Return dcR1_TonnCoeff
            End Get
        End Property
        Public ReadOnly Property R2_TonnDaColumn() As DataColumn
            Get
                Return dcR2_TonnDa
            End Get
        End Property
        Public ReadOnly Property R2_TonnAColumn() As DataColumn
            Get
                Return dcR2_TonnA
            End Get
        End Property
        Public ReadOnly Property R2_TonnCoeffColumn() As DataColumn
            Get
                Return dcR2_TonnCoeff
            End Get
        End Property
        Public ReadOnly Property R3_TonnDaColumn() As DataColumn
            Get
                Return dcR3_TonnDa
            End Get
        End Property
        Public ReadOnly Property R3_TonnAColumn() As DataColumn
            Get
                Return dcR3_TonnA
            End Get
        End Property
        Public ReadOnly Property R3_TonnCoeffColumn() As DataColumn
            Get
                Return dcR3_TonnCoeff
            End Get
        End Property
        Public ReadOnly Property R4_TonnDaColumn() As DataColumn
            Get
                Return dcR4_TonnDa
            End Get
        End Property
        Public ReadOnly Property R4_TonnAColumn() As DataColumn
            Get
                Return dcR4_TonnA
            End Get
        End Property
        Public ReadOnly Property R4_TonnCoeffColumn() As DataColumn
            Get
                Return dcR4_TonnCoeff
            End Get
        End Property
        Public ReadOnly Property Filler11Column() As DataColumn
            Get
                Return dcFiller11
            End Get
        End Property
        Public ReadOnly Property E_LimIrapColumn() As DataColumn
            Get
                Return dcE_LimIrap
            End Get
        End Property
        Public ReadOnly Property RQ1_DaColumn() As DataColumn
            Get
                Return dcRQ1_Da
            End Get
        End Property
        Public ReadOnly Property RQ1_AColumn() As DataColumn
            Get
                Return dcRQ1_A
            End Get
        End Property
        Public ReadOnly Property RQ1_CoeffColumn() As DataColumn
            Get
                Return dcRQ1_Coeff
            End Get
        End Property
        Public ReadOnly Property RQ2_DaColumn() As DataColumn
            Get
                Return dcRQ2_Da
            End Get
        End Property
        Public ReadOnly Property RQ2_AColumn() As DataColumn
            Get
                Return dcRQ2_A
            End Get
        End Property
        Public ReadOnly Property RQ2_CoeffColumn() As DataColumn
            Get
                Return dcRQ2_Coeff
            End Get
        End Property
        Public ReadOnly Property RQ3_DaColumn() As DataColumn
            Get
                Return dcRQ3_Da
            End Get
        End Property
        Public ReadOnly Property RQ3_AColumn() As DataColumn
            Get
                Return dcRQ3_A
            End Get
        End Property
        Public ReadOnly Property RQ3_CoeffColumn() As DataColumn
            Get
                Return dcRQ3_Coeff
            End Get
        End Property
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return dcFiller01
            End Get
        End Property
        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return dcFiller02
            End Get
        End Property
        Public ReadOnly Property Filler03Column() As DataColumn
            Get
                Return dcFiller03
            End Get
        End Property
        Public ReadOnly Property Filler04Column() As DataColumn
            Get
                Return dcFiller04
            End Get
        End Property
        Public ReadOnly Property Filler05Column() As DataColumn
            Get
                Return dcFiller05
            End Get
        End Property
        Public ReadOnly Property Filler06Column() As DataColumn
            Get
                Return dcFiller06
            End Get
        End Property
        Public ReadOnly Property Filler07Column() As DataColumn
            Get
                Return dcFiller07
            End Get
        End Property
        Public ReadOnly Property Filler08Column() As DataColumn
            Get
                Return dcFiller08
            End Get
        End Property
        Public ReadOnly Property Filler09Column() As DataColumn
            Get
                Return dcFiller09
            End Get
        End Property
        Public ReadOnly Property E_LimRimbAltreImpColumn() As DataColumn
            Get
                Return dcE_LimRimbAltreImp
            End Get
        End Property
        Public ReadOnly Property RivDomAgrNOColtColumn() As DataColumn
            Get
                Return dcRivDomAgrNOColt
            End Get
        End Property
        Public ReadOnly Property Filler10Column() As DataColumn
            Get
                Return dcFiller10
            End Get
        End Property
        Public ReadOnly Property R1_RicDaColumn() As DataColumn
            Get
                Return dcR1_RicDa
            End Get
        End Property
        Public ReadOnly Property R1_RicAColumn() As DataColumn
            Get
                Return dcR1_RicA
            End Get
        End Property
        Public ReadOnly Property R1_RicDedColumn() As DataColumn
            Get
                Return dcR1_RicDed
            End Get
        End Property
        Public ReadOnly Property R2_RicDaColumn() As DataColumn
            Get
                Return dcR2_RicDa
            End Get
        End Property
        Public ReadOnly Property R2_RicAColumn() As DataColumn
            Get
                Return dcR2_RicA
            End Get
        End Property
        Public ReadOnly Property R2_RicDedColumn() As DataColumn
            Get
                Return dcR2_RicDed
            End Get
        End Property
        Public ReadOnly Property R3_RicDaColumn() As DataColumn
            Get
                Return dcR3_RicDa
            End Get
        End Property
        Public ReadOnly Property R3_RicAColumn() As DataColumn
            Get
                Return dcR3_RicA
            End Get
        End Property
        Public ReadOnly Property R3_RicDedColumn() As DataColumn
            Get
                Return dcR3_RicDed
            End Get
        End Property
        ''' <summary>
        ''' Returns the auto-increment column. Reading it from a row just created by New_760_216Row
        ''' shows the number the counter gave that row.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property


        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted.
        ''' It can therefore be larger than the number of rows a filtered view would show.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Looks rows up by position in Rows, so an index outside 0 to Count-1 throws. The cast
        ''' succeeds for any row of this table, because NewRowFromBuilder creates only _760_216Row
        ''' objects.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_216Row
            Get
                Return CType(Me.Rows(index), _760_216Row)
            End Get
        End Property

        '--- Clone table struct
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies columns and constraints but no rows.
            Dim dt As _760_216DataTable = CType(MyBase.Clone(), _760_216DataTable)
            ' Binds the clone's fields by name to the columns the clone actually holds, so that
            ' its accessors and the rows it creates refer to its own columns.
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' The new row is detached. It already has bridator Sys_Identity value and must be given a
        ''' ChiavePadre before it is added with Add_760_216Row.
        ''' </summary>
        Public Overloads Function New_760_216Row() As _760_216Row
            ' NewRow goes through NewRowFromBuilder, which is why the cast to _760_216Row always
            ' holds for the row it returns.
            Return CType(Me.NewRow, _760_216Row)
        End Function

        Public Overloads Sub Remove_760_216Row(ByVal row As _760_216Row)
            ' Rows.Remove drops the row at once instead of marking it Deleted, so the table's
            ' changes keep no record of the removal. It throws if the row does not belong to this
            ' table.
            Me.Rows.Remove(row)
        End Sub

        Public Overloads Sub Add_760_216Row(ByVal row As _760_216Row)
            ' Rows.Add checks the primary key here: a null or duplicate ChiavePadre throws and the
            ' row stays detached. A row that belongs to another table is also rejected.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Walks the same Rows collection that Count and Item use, deleted rows included. The
            ' items come out as DataRow and can be cast to _760_216Row.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The table creates every row through this method, whether through NewRow or while
            ' loading and merging data. That is what lets Item, New_760_216Row and FindByKey cast
            ' their results to _760_216Row.
            Return New _760_216Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row class this table produces, matching the class
            ' returned by NewRowFromBuilder.
            Return GetType(_760_216Row)
        End Function

        Public Overloads Function FindByKey(ByVal ChiavePadre As String) As _760_216Row
            ' Wraps the key in a one-element array for Rows.Find, which searches on the primary
            ' key set by the UniqueConstraint. It returns Nothing when no row has that key, and it
            ' compares strings according to the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object(0) {ChiavePadre}), _760_216Row)
        End Function

    End Class


    ''' <summary>
    ''' Typed row. Every property reads and writes bridator column through the field cached in the
    ''' owning table, so a row of this type only works inside a _760_216DataTable.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_216Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Assigned only in the constructor, so a row keeps referring to the table that created it.
        ''' </summary>
        Private dt760_216 As _760_216DataTable

        ''' <summary>
        ''' Called only from NewRowFromBuilder of the owning table, with the builder that ties the
        ''' new row to that table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table once. Each property then reaches bridator column through this
            ' reference without casting Table again.
            Me.dt760_216 = CType(Me.Table, _760_216DataTable)
        End Sub

        '--------------- Column variable for table : 760_216

        Public Property FLAG() As String

            Get
                ' The row indexer reads the cell's current value, which is DBNull.Value when the
                ' cell is empty. It passes that value and the column name to GetFieldString, and
                ' the helper decides how DBNull becomes a String.
                Return Me.GetFieldString(Me(Me.dt760_216.FLAGColumn), dt760_216.FLAGColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' Passes the cell's present value, the new value and the column name to SetField.
                ' Whatever is stored in the cell remains subject to FLAG's MaxLength of 1.
                Me.SetField(Me(Me.dt760_216.FLAGColumn), Value, dt760_216.FLAGColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' DatVar is a string column of at most 6 characters, read and written through the same
        ''' string helpers as FLAG.
        ''' </summary>
        Public Property DatVar() As String

            Get
                Return Me.GetFieldString(Me(Me.dt760_216.DatVarColumn), dt760_216.DatVarColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_216.DatVarColumn), Value, dt760_216.DatVarColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' OraVar is a string column of at most 4 characters. Its getter and setter use the same
        ''' helpers as FLAG, with their own column and name.
        ''' </summary>
        Public Property OraVar() As String

            Get
                Return Me.GetFieldString(Me(Me.dt760_216.OraVarColumn), dt760_216.OraVarColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_216.OraVarColumn), Value, dt760_216.OraVarColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' FlagEdit is a single-character string column, read and written the same way as FLAG.
        ''' </summary>
        Public Property FlagEdit() As String

            Get
                Return Me.GetFieldString(Me(Me.dt760_216.FlagEditColumn), dt760_216.FlagEditColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_216.FlagEditColumn), Value, dt760_216.FlagEditColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' A value that ends up in this column on an attached row is checked against the unique key
        ''' at that moment. While EnforceConstraints is True, giving a row another row's key throws
        ''' a ConstraintException. The 3-character limit also applies.
        ''' </summary>
        Public Property ChiavePadre() As String

            Get
                Return Me.GetFieldString(Me(Me.dt760_216.ChiavePadreColumn), dt760_216.ChiavePadreColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_216.ChiavePadreColumn), Value, dt760_216.ChiavePadreColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' The parameterless form passes False as the last argument of GetFieldDec, so AccIrp and
        ''' AccIrp(False) return the same value. Only the read-only overload lets a caller pass
        ''' True.
        ''' </summary>
        Public Overloads Property AccIrp() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.AccIrpColumn), dt760_216.AccIrpColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.AccIrpColumn), Value, dt760_216.AccIrpColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property AccIrp(ByVal bolNegative As Boolean) As Decimal

            Get
                ' Performs the same read as the parameterless getter but passes bolNegative
                ' through. What that flag changes is decided inside GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dt760_216.AccIrpColumn), dt760_216.AccIrpColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal column with no default, so it holds DBNull in a new row until set. The value the
        ''' getter returns in that case comes from GetFieldDec.
        ''' </summary>
        Public Overloads Property IAccIrp() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.IAccIrpColumn), dt760_216.IAccIrpColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.IAccIrpColumn), Value, dt760_216.IAccIrpColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property IAccIrp(ByVal bolNegative As Boolean) As Decimal

            Get
                ' Overload resolution picks this read-only form whenever an argument is given. An
                ' assignment such as IAccIrp(True) = x therefore does not compile, because this
                ' form has no setter.
                Return Me.GetFieldDec(Me(Me.dt760_216.IAccIrpColumn), dt760_216.IAccIrpColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Follows the same pattern as AccIrp. The setter takes a Decimal, which matches the column
        ''' type, so no numeric conversion is needed on the way in.
        ''' </summary>
        Public Overloads Property IIAccIrp() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.IIAccIrpColumn), dt760_216.IIAccIrpColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.IIAccIrpColumn), Value, dt760_216.IIAccIrpColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property IIAccIrp(ByVal bolNegative As Boolean) As Decimal

            Get
                ' Signed read of IIAccIrp. It differs from the parameterless getter only in the
                ' flag passed to GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dt760_216.IIAccIrpColumn), dt760_216.IIAccIrpColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal column read and written through the base helpers. The getter passes the cell's
        ''' current value, not the column itself, together with the column name.
        ''' </summary>
        Public Overloads Property E_IrpLF24() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_IrpLF24Column), dt760_216.E_IrpLF24Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.E_IrpLF24Column), Value, dt760_216.E_IrpLF24Column.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property E_IrpLF24(ByVal bolNegative As Boolean) As Decimal

            Get
                ' Read-only signed variant. It calls GetFieldDec with the same cell and name as
                ' the parameterless getter above.
                Return Me.GetFieldDec(Me(Me.dt760_216.E_IrpLF24Column), dt760_216.E_IrpLF24Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal property whose setter hands SetField the cell's present value along with the new
        ''' one. The getter always passes False for the sign flag.
        ''' </summary>
        Public Overloads Property E_MinAccIrp() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_MinAccIrpColumn), dt760_216.E_MinAccIrpColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.E_MinAccIrpColumn), Value, dt760_216.E_MinAccIrpColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property E_MinAccIrp(ByVal bolNegative As Boolean) As Decimal

            Get
                ' The parameterless getter is equivalent to calling this form with False.
                Return Me.GetFieldDec(Me(Me.dt760_216.E_MinAccIrpColumn), dt760_216.E_MinAccIrpColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal column that InitClass adds right after E_MinAccIrp. Like the other decimal
        ''' properties it has a read/write form and a read-only signed form.
        ''' </summary>
        Public Overloads Property E_MinAccIrpI() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_MinAccIrpIColumn), dt760_216.E_MinAccIrpIColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.E_MinAccIrpIColumn), Value, dt760_216.E_MinAccIrpIColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property E_MinAccIrpI(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_MinAccIrpIColumn), dt760_216.E_MinAccIrpIColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Same pattern as E_MinAccIrpI. Each access looks up E_MinAccIrpIIColumn twice, once for
        ''' the cell and once for its name.
        ''' </summary>
        Public Overloads Property E_MinAccIrpII() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_MinAccIrpIIColumn), dt760_216.E_MinAccIrpIIColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.E_MinAccIrpIIColumn), Value, dt760_216.E_MinAccIrpIIColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property E_MinAccIrpII(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_MinAccIrpIIColumn), dt760_216.E_MinAccIrpIIColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal column with no constraint beyond its type. Any Decimal value passed in goes to
        ''' SetField unchanged.
        ''' </summary>
        Public Overloads Property E_LimAcc() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_LimAccColumn), dt760_216.E_LimAccColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.E_LimAccColumn), Value, dt760_216.E_LimAccColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property E_LimAcc(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_LimAccColumn), dt760_216.E_LimAccColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' The only property with bridator own value check. Reads go through the base short helper
        ''' unchanged.
        ''' </summary>
        Public Property CalcAccII() As Short

            Get
                ' GetFieldShort takes no sign flag, and unlike the decimal and long properties
                ' CalcAccII has no signed overload.
                Return Me.GetFieldShort(Me(Me.dt760_216.CalcAccIIColumn), dt760_216.CalcAccIIColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                ' With Option Strict Off, the Boolean from Contains can be compared with Nothing,
                ' which for Boolean means False, so this branch runs when the text is not found.
                ' Value 0 gives "0" and 1 gives "1", both found. Value 2 gives "2" and -1 gives
                ' "-1", neither found, so both are rejected.
                If "0|1".Contains(Value.ToString) = Nothing Then
                    ' After the message, the property exits without calling SetField. The stored
                    ' value stays as it was, and the caller gets no exception to detect the
                    ' rejection.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcAccII della tabella 760_216", Value.ToString))
                    Exit Property
                End If
                ' Only 0 and 1 reach this call.
                Me.SetField(Me(Me.dt760_216.CalcAccIIColumn), Value, dt760_216.CalcAccIIColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Decimal column read and written through the base helpers. RivAgr and RivAgr(False)
        ''' always return the same value.
        ''' </summary>
        Public Overloads Property RivAgr() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RivAgrColumn), dt760_216.RivAgrColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.RivAgrColumn), Value, dt760_216.RivAgrColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property RivAgr(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RivAgrColumn), dt760_216.RivAgrColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Same shape as RivAgr. The setter's Decimal parameter matches the column type exactly.
        ''' </summary>
        Public Overloads Property RivDom() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RivDomColumn), dt760_216.RivDomColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.RivDomColumn), Value, dt760_216.RivDomColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property RivDom(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RivDomColumn), dt760_216.RivDomColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal property that completes the three Riv columns added in a row in InitClass. It
        ''' has no validation of its own.
        ''' </summary>
        Public Overloads Property RivCat() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RivCatColumn), dt760_216.RivCatColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.RivCatColumn), Value, dt760_216.RivCatColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property RivCat(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RivCatColumn), dt760_216.RivCatColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal column. Like every numeric column here it starts as DBNull in a new row, and
        ''' what the getter returns then is left to GetFieldDec.
        ''' </summary>
        Public Overloads Property AccQ() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.AccQColumn), dt760_216.AccQColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.AccQColumn), Value, dt760_216.AccQColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property AccQ(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.AccQColumn), dt760_216.AccQColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Read/write Decimal property. Passing an argument, as in IAccQ(True), selects the
        ''' read-only signed overload.
        ''' </summary>
        Public Overloads Property IAccQ() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.IAccQColumn), dt760_216.IAccQColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.IAccQColumn), Value, dt760_216.IAccQColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property IAccQ(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.IAccQColumn), dt760_216.IAccQColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Same pattern as IAccQ. The value goes to SetField with the column name taken from the
        ''' cached column.
        ''' </summary>
        Public Overloads Property IIAccQ() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.IIAccQColumn), dt760_216.IIAccQColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.IIAccQColumn), Value, dt760_216.IIAccQColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property IIAccQ(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.IIAccQColumn), dt760_216.IIAccQColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal column. The getter passes the raw cell and the name, and the parameterless form
        ''' fixes the sign flag at False.
        ''' </summary>
        Public Overloads Property E_MinAccQ() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_MinAccQColumn), dt760_216.E_MinAccQColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.E_MinAccQColumn), Value, dt760_216.E_MinAccQColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property E_MinAccQ(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_MinAccQColumn), dt760_216.E_MinAccQColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal property with no checks of its own. Any range rules for it are outside this
        ''' class.
        ''' </summary>
        Public Overloads Property E_MinAccQI() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_MinAccQIColumn), dt760_216.E_MinAccQIColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.E_MinAccQIColumn), Value, dt760_216.E_MinAccQIColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property E_MinAccQI(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_MinAccQIColumn), dt760_216.E_MinAccQIColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Same pattern as E_MinAccQI, on its own column.
        ''' </summary>
        Public Overloads Property E_MinAccQII() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_MinAccQIIColumn), dt760_216.E_MinAccQIIColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.E_MinAccQIIColumn), Value, dt760_216.E_MinAccQIIColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property E_MinAccQII(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_MinAccQIIColumn), dt760_216.E_MinAccQIIColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal column read through GetFieldDec and written through SetField, with a read-only
        ''' signed form below.
        ''' </summary>
        Public Overloads Property E_LimRimbQ() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_LimRimbQColumn), dt760_216.E_LimRimbQColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.E_LimRimbQColumn), Value, dt760_216.E_LimRimbQColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property E_LimRimbQ(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_LimRimbQColumn), dt760_216.E_LimRimbQColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal property that completes the block of numeric columns added before the tonnage
        ''' brackets.
        ''' </summary>
        Public Overloads Property E_LimAltImp() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_LimAltImpColumn), dt760_216.E_LimAltImpColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.E_LimAltImpColumn), Value, dt760_216.E_LimAltImpColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property E_LimAltImp(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_LimAltImpColumn), dt760_216.E_LimAltImpColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Int64 column read through GetFieldlong, which, like GetFieldDec, takes a sign flag. The
        ''' parameterless form passes False. The setter's Long matches the column type exactly.
        ''' </summary>
        Public Overloads Property R1_TonnDa() As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R1_TonnDaColumn), dt760_216.R1_TonnDaColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_216.R1_TonnDaColumn), Value, dt760_216.R1_TonnDaColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( long )  
        Public Overloads ReadOnly Property R1_TonnDa(ByVal bolNegative As Boolean) As Long

            Get
                ' Signed read of the lower tonnage bound of the first bracket. It uses the same
                ' cell as R1_TonnDa and passes the caller's flag instead of False.
                Return Me.GetFieldlong(Me(Me.dt760_216.R1_TonnDaColumn), dt760_216.R1_TonnDaColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Int64 upper bound of the first tonnage bracket. Nothing here compares it with R1_TonnDa.
        ''' </summary>
        Public Overloads Property R1_TonnA() As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R1_TonnAColumn), dt760_216.R1_TonnAColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_216.R1_TonnAColumn), Value, dt760_216.R1_TonnAColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( long )  
        Public Overloads ReadOnly Property R1_TonnA(ByVal bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R1_TonnAColumn), dt760_216.R1_TonnAColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal coefficient of the first bracket, read through GetFieldDec rather than
        ''' GetFieldlong because its column is Decimal, not Int64.
        ''' </summary>
        Public Overloads Property R1_TonnCoeff() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R1_TonnCoeffColumn), dt760_216.R1_TonnCoeffColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.R1_TonnCoeffColumn), Value, dt760_216.R1_TonnCoeffColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property R1_TonnCoeff(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R1_TonnCoeffColumn), dt760_216.R1_TonnCoeffColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Int64 lower bound of the second bracket. Its getter and setter follow the same pattern
        ''' as R1_TonnDa.
        ''' </summary>
        Public Overloads Property R2_TonnDa() As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R2_TonnDaColumn), dt760_216.R2_TonnDaColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_216.R2_TonnDaColumn), Value, dt760_216.R2_TonnDaColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( long )  
        Public Overloads ReadOnly Property R2_TonnDa(ByVal bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R2_TonnDaColumn), dt760_216.R2_TonnDaColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Int64 upper bound of the second bracket, read through GetFieldlong with the sign flag
        ''' set to False.
        ''' </summary>
        Public Overloads Property R2_TonnA() As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R2_TonnAColumn), dt760_216.R2_TonnAColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_216.R2_TonnAColumn), Value, dt760_216.R2_TonnAColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( long )  
        Public Overloads ReadOnly Property R2_TonnA(ByVal bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R2_TonnAColumn), dt760_216.R2_TonnAColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal coefficient of the second bracket. Its signed form below passes bolNegative
        ''' through to GetFieldDec.
        ''' </summary>
        Public Overloads Property R2_TonnCoeff() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R2_TonnCoeffColumn), dt760_216.R2_TonnCoeffColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.R2_TonnCoeffColumn), Value, dt760_216.R2_TonnCoeffColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property R2_TonnCoeff(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R2_TonnCoeffColumn), dt760_216.R2_TonnCoeffColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Int64 lower bound of the third bracket. The setter takes a Long and passes it with the
        ''' column name to SetField.
        ''' </summary>
        Public Overloads Property R3_TonnDa() As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R3_TonnDaColumn), dt760_216.R3_TonnDaColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_216.R3_TonnDaColumn), Value, dt760_216.R3_TonnDaColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( long )  
        Public Overloads ReadOnly Property R3_TonnDa(ByVal bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R3_TonnDaColumn), dt760_216.R3_TonnDaColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Int64 upper bound of the third bracket, with a read-only signed form below.
        ''' </summary>
        Public Overloads Property R3_TonnA() As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R3_TonnAColumn), dt760_216.R3_TonnAColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_216.R3_TonnAColumn), Value, dt760_216.R3_TonnAColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( long )  
        Public Overloads ReadOnly Property R3_TonnA(ByVal bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R3_TonnAColumn), dt760_216.R3_TonnAColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal coefficient of the third bracket.
        ''' </summary>
        Public Overloads Property R3_TonnCoeff() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R3_TonnCoeffColumn), dt760_216.R3_TonnCoeffColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.R3_TonnCoeffColumn), Value, dt760_216.R3_TonnCoeffColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property R3_TonnCoeff(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R3_TonnCoeffColumn), dt760_216.R3_TonnCoeffColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Int64 lower bound of the fourth and last tonnage bracket. There is no fifth bracket
        ''' column in InitClass.
        ''' </summary>
        Public Overloads Property R4_TonnDa() As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R4_TonnDaColumn), dt760_216.R4_TonnDaColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_216.R4_TonnDaColumn), Value, dt760_216.R4_TonnDaColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( long )  
        Public Overloads ReadOnly Property R4_TonnDa(ByVal bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R4_TonnDaColumn), dt760_216.R4_TonnDaColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Int64 upper bound of the fourth bracket.
        ''' </summary>
        Public Overloads Property R4_TonnA() As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R4_TonnAColumn), dt760_216.R4_TonnAColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_216.R4_TonnAColumn), Value, dt760_216.R4_TonnAColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( long )  
        Public Overloads ReadOnly Property R4_TonnA(ByVal bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me(Me.dt760_216.R4_TonnAColumn), dt760_216.R4_TonnAColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal coefficient of the fourth bracket. It is the last of the twelve tonnage
        ''' properties.
        ''' </summary>
        Public Overloads Property R4_TonnCoeff() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R4_TonnCoeffColumn), dt760_216.R4_TonnCoeffColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.R4_TonnCoeffColumn), Value, dt760_216.R4_TonnCoeffColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property R4_TonnCoeff(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R4_TonnCoeffColumn), dt760_216.R4_TonnCoeffColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal column added between the tonnage brackets and E_LimIrap. It is read and written
        ''' exactly like the named decimal columns.
        ''' </summary>
        Public Overloads Property Filler11() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler11Column), dt760_216.Filler11Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.Filler11Column), Value, dt760_216.Filler11Column.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property Filler11(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler11Column), dt760_216.Filler11Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal property with no validation beyond the column type.
        ''' </summary>
        Public Overloads Property E_LimIrap() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_LimIrapColumn), dt760_216.E_LimIrapColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.E_LimIrapColumn), Value, dt760_216.E_LimIrapColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property E_LimIrap(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_LimIrapColumn), dt760_216.E_LimIrapColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Lower bound of the first RQ bracket. Unlike the tonnage bounds it is Decimal, so it is
        ''' read through GetFieldDec and can hold fractions.
        ''' </summary>
        Public Overloads Property RQ1_Da() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ1_DaColumn), dt760_216.RQ1_DaColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.RQ1_DaColumn), Value, dt760_216.RQ1_DaColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property RQ1_Da(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ1_DaColumn), dt760_216.RQ1_DaColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal upper bound of the first RQ bracket. No check ties it to RQ1_Da.
        ''' </summary>
        Public Overloads Property RQ1_A() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ1_AColumn), dt760_216.RQ1_AColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.RQ1_AColumn), Value, dt760_216.RQ1_AColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property RQ1_A(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ1_AColumn), dt760_216.RQ1_AColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal coefficient of the first RQ bracket.
        ''' </summary>
        Public Overloads Property RQ1_Coeff() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ1_CoeffColumn), dt760_216.RQ1_CoeffColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.RQ1_CoeffColumn), Value, dt760_216.RQ1_CoeffColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property RQ1_Coeff(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ1_CoeffColumn), dt760_216.RQ1_CoeffColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal lower bound of the second RQ bracket, following the same pattern as RQ1_Da.
        ''' </summary>
        Public Overloads Property RQ2_Da() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ2_DaColumn), dt760_216.RQ2_DaColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.RQ2_DaColumn), Value, dt760_216.RQ2_DaColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property RQ2_Da(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ2_DaColumn), dt760_216.RQ2_DaColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal upper bound of the second RQ bracket.
        ''' </summary>
        Public Overloads Property RQ2_A() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ2_AColumn), dt760_216.RQ2_AColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.RQ2_AColumn), Value, dt760_216.RQ2_AColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property RQ2_A(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ2_AColumn), dt760_216.RQ2_AColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal coefficient of the second RQ bracket, with a read-only signed form below.
        ''' </summary>
        Public Overloads Property RQ2_Coeff() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ2_CoeffColumn), dt760_216.RQ2_CoeffColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.RQ2_CoeffColumn), Value, dt760_216.RQ2_CoeffColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property RQ2_Coeff(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ2_CoeffColumn), dt760_216.RQ2_CoeffColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal lower bound of the third and last RQ bracket.
        ''' </summary>
        Public Overloads Property RQ3_Da() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ3_DaColumn), dt760_216.RQ3_DaColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.RQ3_DaColumn), Value, dt760_216.RQ3_DaColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property RQ3_Da(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ3_DaColumn), dt760_216.RQ3_DaColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal upper bound of the third RQ bracket.
        ''' </summary>
        Public Overloads Property RQ3_A() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ3_AColumn), dt760_216.RQ3_AColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.RQ3_AColumn), Value, dt760_216.RQ3_AColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property RQ3_A(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ3_AColumn), dt760_216.RQ3_AColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal coefficient of the third RQ bracket. It is the last of the nine RQ properties.
        ''' </summary>
        Public Overloads Property RQ3_Coeff() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ3_CoeffColumn), dt760_216.RQ3_CoeffColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.RQ3_CoeffColumn), Value, dt760_216.RQ3_CoeffColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property RQ3_Coeff(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RQ3_CoeffColumn), dt760_216.RQ3_CoeffColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Filler01 to Filler09 are plain Decimal properties with identical read, signed read and
        ''' write paths that differ only in their column.
        ''' </summary>
        Public Overloads Property Filler01() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler01Column), dt760_216.Filler01Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.Filler01Column), Value, dt760_216.Filler01Column.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler01Column), dt760_216.Filler01Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal property following the same pattern as Filler01.
        ''' </summary>
        Public Overloads Property Filler02() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler02Column), dt760_216.Filler02Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.Filler02Column), Value, dt760_216.Filler02Column.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler02Column), dt760_216.Filler02Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal property following the same pattern as Filler01.
        ''' </summary>
        Public Overloads Property Filler03() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler03Column), dt760_216.Filler03Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.Filler03Column), Value, dt760_216.Filler03Column.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property Filler03(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler03Column), dt760_216.Filler03Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal property following the same pattern as Filler01.
        ''' </summary>
        Public Overloads Property Filler04() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler04Column), dt760_216.Filler04Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.Filler04Column), Value, dt760_216.Filler04Column.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property Filler04(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler04Column), dt760_216.Filler04Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal property following the same pattern as Filler01.
        ''' </summary>
        Public Overloads Property Filler05() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler05Column), dt760_216.Filler05Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.Filler05Column), Value, dt760_216.Filler05Column.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property Filler05(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler05Column), dt760_216.Filler05Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal property following the same pattern as Filler01.
        ''' </summary>
        Public Overloads Property Filler06() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler06Column), dt760_216.Filler06Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.Filler06Column), Value, dt760_216.Filler06Column.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property Filler06(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler06Column), dt760_216.Filler06Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal property following the same pattern as Filler01.
        ''' </summary>
        Public Overloads Property Filler07() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler07Column), dt760_216.Filler07Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.Filler07Column), Value, dt760_216.Filler07Column.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property Filler07(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler07Column), dt760_216.Filler07Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal property following the same pattern as Filler01.
        ''' </summary>
        Public Overloads Property Filler08() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler08Column), dt760_216.Filler08Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.Filler08Column), Value, dt760_216.Filler08Column.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property Filler08(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler08Column), dt760_216.Filler08Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Last of the consecutive filler properties. Filler10 and Filler11 are placed elsewhere in
        ''' the column order.
        ''' </summary>
        Public Overloads Property Filler09() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler09Column), dt760_216.Filler09Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.Filler09Column), Value, dt760_216.Filler09Column.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property Filler09(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler09Column), dt760_216.Filler09Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal column read through GetFieldDec and written through SetField with no check of
        ''' its own.
        ''' </summary>
        Public Overloads Property E_LimRimbAltreImp() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_LimRimbAltreImpColumn), dt760_216.E_LimRimbAltreImpColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.E_LimRimbAltreImpColumn), Value, dt760_216.E_LimRimbAltreImpColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property E_LimRimbAltreImp(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.E_LimRimbAltreImpColumn), dt760_216.E_LimRimbAltreImpColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal property, read and written the same way as the other Riv columns.
        ''' </summary>
        Public Overloads Property RivDomAgrNOColt() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RivDomAgrNOColtColumn), dt760_216.RivDomAgrNOColtColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.RivDomAgrNOColtColumn), Value, dt760_216.RivDomAgrNOColtColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property RivDomAgrNOColt(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.RivDomAgrNOColtColumn), dt760_216.RivDomAgrNOColtColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal filler column added after RivDomAgrNOColt rather than with Filler01 to Filler09.
        ''' </summary>
        Public Overloads Property Filler10() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler10Column), dt760_216.Filler10Column.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.Filler10Column), Value, dt760_216.Filler10Column.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property Filler10(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.Filler10Column), dt760_216.Filler10Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal lower bound of the first Ric bracket. All nine Ric properties use GetFieldDec,
        ''' bounds included.
        ''' </summary>
        Public Overloads Property R1_RicDa() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R1_RicDaColumn), dt760_216.R1_RicDaColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.R1_RicDaColumn), Value, dt760_216.R1_RicDaColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property R1_RicDa(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R1_RicDaColumn), dt760_216.R1_RicDaColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal upper bound of the first Ric bracket. Nothing compares it with R1_RicDa.
        ''' </summary>
        Public Overloads Property R1_RicA() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R1_RicAColumn), dt760_216.R1_RicAColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.R1_RicAColumn), Value, dt760_216.R1_RicAColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property R1_RicA(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R1_RicAColumn), dt760_216.R1_RicAColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal value paired with the first Ric bracket, with a read-only signed form below.
        ''' </summary>
        Public Overloads Property R1_RicDed() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R1_RicDedColumn), dt760_216.R1_RicDedColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.R1_RicDedColumn), Value, dt760_216.R1_RicDedColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property R1_RicDed(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R1_RicDedColumn), dt760_216.R1_RicDedColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal lower bound of the second Ric bracket.
        ''' </summary>
        Public Overloads Property R2_RicDa() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R2_RicDaColumn), dt760_216.R2_RicDaColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.R2_RicDaColumn), Value, dt760_216.R2_RicDaColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property R2_RicDa(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R2_RicDaColumn), dt760_216.R2_RicDaColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal upper bound of the second Ric bracket.
        ''' </summary>
        Public Overloads Property R2_RicA() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R2_RicAColumn), dt760_216.R2_RicAColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.R2_RicAColumn), Value, dt760_216.R2_RicAColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property R2_RicA(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R2_RicAColumn), dt760_216.R2_RicAColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal value paired with the second Ric bracket.
        ''' </summary>
        Public Overloads Property R2_RicDed() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R2_RicDedColumn), dt760_216.R2_RicDedColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.R2_RicDedColumn), Value, dt760_216.R2_RicDedColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property R2_RicDed(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R2_RicDedColumn), dt760_216.R2_RicDedColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal lower bound of the third Ric bracket.
        ''' </summary>
        Public Overloads Property R3_RicDa() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R3_RicDaColumn), dt760_216.R3_RicDaColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.R3_RicDaColumn), Value, dt760_216.R3_RicDaColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property R3_RicDa(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R3_RicDaColumn), dt760_216.R3_RicDaColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal upper bound of the third Ric bracket.
        ''' </summary>
        Public Overloads Property R3_RicA() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R3_RicAColumn), dt760_216.R3_RicAColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.R3_RicAColumn), Value, dt760_216.R3_RicAColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property R3_RicA(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R3_RicAColumn), dt760_216.R3_RicAColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Decimal value paired with the third Ric bracket. It is the last decimal property of the
        ''' row.
        ''' </summary>
        Public Overloads Property R3_RicDed() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R3_RicDedColumn), dt760_216.R3_RicDedColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_216.R3_RicDedColumn), Value, dt760_216.R3_RicDedColumn.ColumnName)
            End Set

        End Property
        '--------------- return signed object ( decimal )  
        Public Overloads ReadOnly Property R3_RicDed(ByVal bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt760_216.R3_RicDedColumn), dt760_216.R3_RicDedColumn.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Int32 property over the auto-increment column. It is read through GetFieldInt, which
        ''' takes no sign flag, so there is no signed overload.
        ''' </summary>
        Public Property Sys_Identity() As Integer

            Get
                ' For a row just created by New_760_216Row, this already returns the number the
                ' counter assigned, such as 1 for the first row of a new table.
                Return Me.GetFieldInt(Me(Me.dt760_216.Sys_IdentityColumn), dt760_216.Sys_IdentityColumn.ColumnName)
            End Get

            Set(ByVal Value As Integer)
                ' The setter hands any Integer to SetField. The column itself rejects only null,
                ' since AllowDBNull is False.
                Me.SetField(Me(Me.dt760_216.Sys_IdentityColumn), Value, dt760_216.Sys_IdentityColumn.ColumnName)
            End Set

        End Property

    End Class

End Class
