' Provides a typed DataSet that holds a single typed table named "760_289" and keeps a cached
' reference to it in step with the Tables collection. A new instance builds its schema through
' InitClass. A deserialized instance rebuilds its schema from the XML schema string stored in the
' serialization payload, merges it in, rebinds the cached reference with InitVars, and only then
' loads the row data. Clone also calls InitVars, so the typed property on a copy points at the
' copy's own table. GetTabellaByType offers a lookup by exact runtime type over every table in the
' set.
Option Explicit On
Imports System.IO
Imports System.Xml
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_289
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed reference to the table held in Tables. InitClass sets it for a fresh set, and
    ''' InitVars re-reads it by name after deserialization or cloning. It stays Nothing when a
    ''' deserialized schema had no "760_289" table.
    ''' </summary>
    Private dt760_289 As _760_289DataTable

    Public Sub New()
        MyBase.New()

        ' Runs after the base constructor, so the set gets its name, its constraint setting and
        ' its one table exactly once.
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. Its order matters: the typed table must be registered before
    ''' Merge, the cached field must be bound after Merge, and row data is loaded last.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        Dim xmlSchema As String
        ' The schema arrives as one XML string under the "XmlSchema" entry of the payload. When
        ' the stored value is Nothing, the default schema from InitClass is used instead.
        xmlSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (xmlSchema Is Nothing) Then
            Dim ds As DataSet
            ds = New DataSet()
            ' The schema is parsed into a scratch DataSet so its tables can be inspected and
            ' wrapped before this instance takes on any of them.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(xmlSchema)))
            ' The name must match the one the table constructor passes to its base. Adding the
            ' typed wrapper first means the Merge below finds an existing table of that name and
            ' merges columns into it, instead of adding a plain DataTable in its place.
            If ds.Tables("760_289") IsNot Nothing Then
                ' The wrapping constructor copies only the table name from the scratch table. Its
                ' columns are brought in afterwards by the Merge.
                Me.Tables.Add(New _760_289DataTable(ds.Tables("760_289")))
            End If
            Me.DataSetName = ds.DataSetName
            ' Both values are copied from the scratch set before merging, so the constraint
            ' setting in force while the schema is merged is the serialized one.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, every table, column and
            ' constraint that exists only in the scratch set is added to this instance.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' Must follow the Merge, so that the cached field and the table's own InitVars see the
            ' merged schema.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Loads the serialized row data into the tables. It runs last because the typed table and
        ' bridator columns must already exist.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached field to the table currently stored under "760_289". It is Friend so that
    ''' Clone and the deserialization path can call it after the Tables collection has been rebuilt.
    ''' </summary>
    Friend Sub InitVars()
        ' If no table has that name, the result is Nothing and nothing more happens. If a table of
        ' that name exists but is a plain DataTable, this cast throws an InvalidCastException.
        Me.dt760_289 = CType(Me.Tables("760_289"), _760_289DataTable)
        If Not Me.dt760_289 Is Nothing Then
            ' The typed table's own InitVars runs only when a typed table was actually found.
            Me.dt760_289.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default schema for a fresh set, with constraints enforced. Calling it a second
    ''' time on the same instance would try to add a second table with the same name, which
    ''' DataTableCollection rejects.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_289"
        Me.EnforceConstraints = True
        Me.dt760_289 = New _760_289DataTable()
        Me.Tables.Add(Me.dt760_289)
    End Sub

    ''' <summary>
    ''' Tells the designer and property tooling not to persist the Tables collection. The table
    ''' comes from InitClass or from the serialized schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are not persisted either. This set defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, or Nothing if no table
    ''' matches. For example, GetType(_760_289DataTable) returns the table cached in dt760_289,
    ''' while GetType(DataTableBase) returns Nothing, because no table's runtime type is the base
    ''' class itself.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        Dim objtable As DataTable

        For Each objtable In Me.Tables

            ' Exact type equality, so tables of derived types do not match. If the matching table
            ' does not derive from DataTableBase, the CType below throws.
            If Object.Equals(objtable.GetType(), objtype) Then
                Return CType(objtable, DataTableBase)
            End If
        Next
        Return Nothing

    End Function
    ''' <summary>
    ''' Returns the cached field without searching Tables. It gives Nothing when deserialization
    ''' produced no table with this name.
    ''' </summary>
    Public ReadOnly Property _760_289() As _760_289DataTable
        Get
            Return Me.dt760_289
        End Get
    End Property

    ''' <summary>
    ''' The base Clone produces a new instance of this type carrying a copy of the schema. InitVars
    ''' is then needed so the clone's cached field refers to the table inside the clone's own Tables
    ''' collection.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_289 = CType(MyBase.Clone(), ds760_289)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_289DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each field holds one column of the table. The groups NE2 to NE6 share a single set of
        ''' nineteen suffixes, and NE7 to NE9 share six. The runs NE10 to NE15, NE16 to NE21 and
        ''' NE22 to NE27 repeat the same six-group pattern, with c1 to c9 suffixes on the EccImp
        ''' groups and c2 to c9 on the ImpNazRes and ImpEstRes groups.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcNEArt8 As DataColumn
        Private dcNE1_CodFis As DataColumn
        Private dcNE2_CodEst As DataColumn
        Private dcNE2_Anno As DataColumn
        Private dcNE2_ReddEst As DataColumn
        Private dcNE2_ImpEst As DataColumn
        Private dcNE2_ReddComp As DataColumn
        Private dcNE2_CrArt165 As DataColumn
        Private dcNE2_ImpLorda As DataColumn
        Private dcNE2_Aliquota As DataColumn
        Private dcNE2_EccImpNaz As DataColumn
        Private dcNE2_EccImpEst As DataColumn
        Private dcNE2_EccImpNazPrec As DataColumn
        Private dcNE2_EccImpNazNeg As DataColumn
        Private dcNE2_CrEccNazPrec As DataColumn
        Private dcNE2_EccImpEstPrec As DataColumn
        Private dcNE2_CrEccEstPrec As DataColumn
        Private dcNE2_EccImpNazRes As DataColumn
        Private dcNE2_EccImpEstRes As DataColumn
        Private dcNE2_Debito As DataColumn
        Private dcNE2_CreInd As DataColumn
        Private dcNE3_CodEst As DataColumn
        Private dcNE3_Anno As DataColumn
        Private dcNE3_ReddEst As DataColumn
        Private dcNE3_ImpEst As DataColumn
        Private dcNE3_ReddComp As DataColumn
        Private dcNE3_CrArt165 As DataColumn
        Private dcNE3_ImpLorda As DataColumn
        Private dcNE3_Aliquota As DataColumn
        Private dcNE3_EccImpNaz As DataColumn
        Private dcNE3_EccImpEst As DataColumn
        Private dcNE3_EccImpNazPrec As DataColumn
        Private dcNE3_EccImpNazNeg As DataColumn
        Private dcNE3_CrEccNazPrec As DataColumn
        Private dcNE3_EccImpEstPrec As DataColumn
        Private dcNE3_CrEccEstPrec As DataColumn
        Private dcNE3_EccImpNazRes As DataColumn
        Private dcNE3_EccImpEstRes As DataColumn
        Private dcNE3_Debito As DataColumn
        Private dcNE3_CreInd As DataColumn
        Private dcNE4_CodEst As DataColumn
        Private dcNE4_Anno As DataColumn
        Private dcNE4_ReddEst As DataColumn
        Private dcNE4_ImpEst As DataColumn
        Private dcNE4_ReddComp As DataColumn
        Private dcNE4_CrArt165 As DataColumn
        Private dcNE4_ImpLorda As DataColumn
        Private dcNE4_Aliquota As DataColumn
        Private dcNE4_EccImpNaz As DataColumn
        Private dcNE4_EccImpEst As DataColumn
        Private dcNE4_EccImpNazPrec As DataColumn
        Private dcNE4_EccImpNazNeg As DataColumn
        Private dcNE4_CrEccNazPrec As DataColumn
        Private dcNE4_EccImpEstPrec As DataColumn
        Private dcNE4_CrEccEstPrec As DataColumn
        Private dcNE4_EccImpNazRes As DataColumn
        Private dcNE4_EccImpEstRes As DataColumn
        Private dcNE4_Debito As DataColumn
        Private dcNE4_CreInd As DataColumn
        Private dcNE5_CodEst As DataColumn
        Private dcNE5_Anno As DataColumn
        Private dcNE5_ReddEst As DataColumn
        Private dcNE5_ImpEst As DataColumn
        Private dcNE5_ReddComp As DataColumn
        Private dcNE5_CrArt165 As DataColumn
        Private dcNE5_ImpLorda As DataColumn
        Private dcNE5_Aliquota As DataColumn
        Private dcNE5_EccImpNaz As DataColumn
        Private dcNE5_EccImpEst As DataColumn
        Private dcNE5_EccImpNazPrec As DataColumn
        Private dcNE5_EccImpNazNeg As DataColumn
        Private dcNE5_CrEccNazPrec As DataColumn
        Private dcNE5_EccImpEstPrec As DataColumn
        Private dcNE5_CrEccEstPrec As DataColumn
        Private dcNE5_EccImpNazRes As DataColumn
        Private dcNE5_EccImpEstRes As DataColumn
        Private dcNE5_Debito As DataColumn
        Private dcNE5_CreInd As DataColumn
        Private dcNE6_CodEst As DataColumn
        Private dcNE6_Anno As DataColumn
        Private dcNE6_ReddEst As DataColumn
        Private dcNE6_ImpEst As DataColumn
        Private dcNE6_ReddComp As DataColumn
        Private dcNE6_CrArt165 As DataColumn
        Private dcNE6_ImpLorda As DataColumn
        Private dcNE6_Aliquota As DataColumn
        Private dcNE6_EccImpNaz As DataColumn
        Private dcNE6_EccImpEst As DataColumn
        Private dcNE6_EccImpNazPrec As DataColumn
        Private dcNE6_EccImpNazNeg As DataColumn
        Private dcNE6_CrEccNazPrec As DataColumn
        Private dcNE6_EccImpEstPrec As DataColumn
        Private dcNE6_CrEccEstPrec As DataColumn
        Private dcNE6_EccImpNazRes As DataColumn
        Private dcNE6_EccImpEstRes As DataColumn
        Private dcNE6_Debito As DataColumn
        Private dcNE6_CreInd As DataColumn
        Private dcNE7_CodEst As DataColumn
        Private dcNE7_EccImpNaz As DataColumn
        Private dcNE7_EccImpEst As DataColumn
        Private dcNE7_Credito As DataColumn
        Private dcNE7_EccImpNazRes As DataColumn
        Private dcNE7_EccImpEstRes As DataColumn
        Private dcNE8_CodEst As DataColumn
        Private dcNE8_EccImpNaz As DataColumn
        Private dcNE8_EccImpEst As DataColumn
        Private dcNE8_Credito As DataColumn
        Private dcNE8_EccImpNazRes As DataColumn
        Private dcNE8_EccImpEstRes As DataColumn
        Private dcNE9_CodEst As DataColumn
        Private dcNE9_EccImpNaz As DataColumn
        Private dcNE9_EccImpEst As DataColumn
        Private dcNE9_Credito As DataColumn
        Private dcNE9_EccImpNazRes As DataColumn
        Private dcNE9_EccImpEstRes As DataColumn
        Private dcNE10_CodEst As DataColumn
        Private dcNE10_Art168ter As DataColumn
        Private dcNE10_CasiPar As DataColumn
        Private dcNE11_EccImpNazc1 As DataColumn
        Private dcNE11_EccImpNazc2 As DataColumn
        Private dcNE11_EccImpNazc3 As DataColumn
        Private dcNE11_EccImpNazc4 As DataColumn
        Private dcNE11_EccImpNazc5 As DataColumn
        Private dcNE11_EccImpNazc6 As DataColumn
        Private dcNE11_EccImpNazc7 As DataColumn
        Private dcNE11_EccImpNazc8 As DataColumn
        Private dcNE11_EccImpNazc9 As DataColumn
        Private dcNE12_EccImpEstc1 As DataColumn
        Private dcNE12_EccImpEstc2 As DataColumn
        Private dcNE12_EccImpEstc3 As DataColumn
        Private dcNE12_EccImpEstc4 As DataColumn
        Private dcNE12_EccImpEstc5 As DataColumn
        Private dcNE12_EccImpEstc6 As DataColumn
        Private dcNE12_EccImpEstc7 As DataColumn
        Private dcNE12_EccImpEstc8 As DataColumn
        Private dcNE12_EccImpEstc9 As DataColumn
        Private dcNE13_ImpNazResc2 As DataColumn
        Private dcNE13_ImpNazResc3 As DataColumn
        Private dcNE13_ImpNazResc4 As DataColumn
        Private dcNE13_ImpNazResc5 As DataColumn
        Private dcNE13_ImpNazResc6 As DataColumn
        Private dcNE13_ImpNazResc7 As DataColumn
        Private dcNE13_ImpNazResc8 As DataColumn
        Private dcNE13_ImpNazResc9 As DataColumn
        Private dcNE14_ImpEstResc2 As DataColumn
        Private dcNE14_ImpEstResc3 As DataColumn
        Private dcNE14_ImpEstResc4 As DataColumn
        Private dcNE14_ImpEstResc5 As DataColumn
        Private dcNE14_ImpEstResc6 As DataColumn
        Private dcNE14_ImpEstResc7 As DataColumn
        Private dcNE14_ImpEstResc8 As DataColumn
        Private dcNE14_ImpEstResc9 As DataColumn
        Private dcNE15_TotNaz As DataColumn
        Private dcNE15_TotEst As DataColumn
        Private dcNE15_Cred As DataColumn
        Private dcNE15_ValRif As DataColumn
        Private dcNE15_QuoImpBranch As DataColumn
        Private dcNE16_CodEst As DataColumn
        Private dcNE16_Art168ter As DataColumn
        Private dcNE16_CasiPar As DataColumn
        Private dcNE17_EccImpNazc1 As DataColumn
        Private dcNE17_EccImpNazc2 As DataColumn
        Private dcNE17_EccImpNazc3 As DataColumn
        Private dcNE17_EccImpNazc4 As DataColumn
        Private dcNE17_EccImpNazc5 As DataColumn
        Private dcNE17_EccImpNazc6 As DataColumn
        Private dcNE17_EccImpNazc7 As DataColumn
        Private dcNE17_EccImpNazc8 As DataColumn
        Private dcNE17_EccImpNazc9 As DataColumn
        Private dcNE18_EccImpEstc1 As DataColumn
        Private dcNE18_EccImpEstc2 As DataColumn
        Private dcNE18_EccImpEstc3 As DataColumn
        Private dcNE18_EccImpEstc4 As DataColumn
        Private dcNE18_EccImpEstc5 As DataColumn
        Private dcNE18_EccImpEstc6 As DataColumn
        Private dcNE18_EccImpEstc7 As DataColumn
        Private dcNE18_EccImpEstc8 As DataColumn
        Private dcNE18_EccImpEstc9 As DataColumn
        Private dcNE19_ImpNazResc2 As DataColumn
        Private dcNE19_ImpNazResc3 As DataColumn
        Private dcNE19_ImpNazResc4 As DataColumn
        Private dcNE19_ImpNazResc5 As DataColumn
        Private dcNE19_ImpNazResc6 As DataColumn
        Private dcNE19_ImpNazResc7 As DataColumn
        Private dcNE19_ImpNazResc8 As DataColumn
        Private dcNE19_ImpNazResc9 As DataColumn
        Private dcNE20_ImpEstResc2 As DataColumn
        Private dcNE20_ImpEstResc3 As DataColumn
        Private dcNE20_ImpEstResc4 As DataColumn
        Private dcNE20_ImpEstResc5 As DataColumn
        Private dcNE20_ImpEstResc6 As DataColumn
        Private dcNE20_ImpEstResc7 As DataColumn
        Private dcNE20_ImpEstResc8 As DataColumn
        Private dcNE20_ImpEstResc9 As DataColumn
        Private dcNE21_TotNaz As DataColumn
        Private dcNE21_TotEst As DataColumn
        Private dcNE21_Cred As DataColumn
        Private dcNE21_ValRif As DataColumn
        Private dcNE21_QuoImpBranch As DataColumn
        Private dcNE22_CodEst As DataColumn
        Private dcNE22_Art168ter As DataColumn
        Private dcNE22_CasiPar As DataColumn
        Private dcNE23_EccImpNazc1 As DataColumn
        Private dcNE23_EccImpNazc2 As DataColumn
        Private dcNE23_EccImpNazc3 As DataColumn
        Private dcNE23_EccImpNazc4 As DataColumn
        Private dcNE23_EccImpNazc5 As DataColumn
        Private dcNE23_EccImpNazc6 As DataColumn
        Private dcNE23_EccImpNazc7 As DataColumn
        Private dcNE23_EccImpNazc8 As DataColumn
        Private dcNE23_EccImpNazc9 As DataColumn
        Private dcNE24_EccImpEstc1 As DataColumn
        Private dcNE24_EccImpEstc2 As DataColumn
        Private dcNE24_EccImpEstc3 As DataColumn
        Private dcNE24_EccImpEstc4 As DataColumn
        Private dcNE24_EccImpEstc5 As DataColumn
        Private dcNE24_EccImpEstc6 As DataColumn
        Private dcNE24_EccImpEstc7 As DataColumn
        Private dcNE24_EccImpEstc8 As DataColumn
        Private dcNE24_EccImpEstc9 As DataColumn
        Private dcNE25_ImpNazResc2 As DataColumn
        Private dcNE25_ImpNazResc3 As DataColumn
        Private dcNE25_ImpNazResc4 As DataColumn
        Private dcNE25_ImpNazResc5 As DataColumn
        Private dcNE25_ImpNazResc6 As DataColumn
        Private dcNE25_ImpNazResc7 As DataColumn
        Private dcNE25_ImpNazResc8 As DataColumn
        Private dcNE25_ImpNazResc9 As DataColumn
        Private dcNE26_ImpEstResc2 As DataColumn
        Private dcNE26_ImpEstResc3 As DataColumn
        Private dcNE26_ImpEstResc4 As DataColumn
        Private dcNE26_ImpEstResc5 As DataColumn
        Private dcNE26_ImpEstResc6 As DataColumn
        Private dcNE26_ImpEstResc7 As DataColumn
        Private dcNE26_ImpEstResc8 As DataColumn
        Private dcNE26_ImpEstResc9 As DataColumn
        Private dcNE27_TotNaz As DataColumn
        Private dcNE27_TotEst As DataColumn
        Private dcNE27_Cred As DataColumn
        Private dcNE27_ValRif As DataColumn
        Private dcNE27_QuoImpBranch As DataColumn
        ''' <summary>
        ''' The NC columns, numbered 1 to 4, stand outside the NE groups.
        ''' </summary>
        Private dcNC1 As DataColumn
        Private dcNC2 As DataColumn
        Private dcNC3 As DataColumn
        Private dcNC4 As DataColumn
        ''' <summary>
        ''' These three Sys_ columns close the column list.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Passes "760_289" as the table name, which is the key InitVars and the deserialization
        ''' constructor use to find the table. InitClass runs before the settings below are
        ''' assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_289")
            Me.InitClass()
            ' Both constructors assign these same five settings, so a table rebuilt from a
            ' serialized schema behaves like a freshly built one. Change them in both places
            ' together.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Used only while deserializing. It takes just the name of the source table and leaves the
        ''' columns to the Merge in the DataSet's deserialization constructor.
        ''' </summary>
        Friend Sub New(table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

    End Class

End Class
