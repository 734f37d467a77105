' A typed DataSet that holds one table named "760_172", whose many columns are declared as
' DataColumn fields of the nested table class. A fresh instance builds that table through
' InitClass. A deserialized instance rebuilds its structure from the "XmlSchema" string in the
' serialization info, merges it in and then re-points its field through InitVars. Clone also calls
' InitVars. The dt760_172 field is the state that the _760_172 property returns, so every path
' that rebuilds the Tables collection must refresh it before the property is read.
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Data.OleDb

<Serializable(), System.Diagnostics.DebuggerStepThrough()> Partial Public Class ds760_172
    Inherits DataSetBase
#Region " Variabili "
    ''' <summary>
    ''' Cached typed reference to the table in Tables. It is Nothing after deserialization when the
    ''' schema held no "760_172" table, and the _760_172 property then returns Nothing too.
    ''' </summary>
    Private dt760_172 As _760_172DataTable
#End Region

#Region " Costruttori "
    ''' <summary>
    ''' Default path: the base constructor runs first, then InitClass adds an empty typed table, so
    ''' the property is never Nothing on a new instance.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The structure comes first, from the schema string or from
    ''' InitClass, and only then the data, because GetSerializationData needs the tables and columns
    ''' to exist before it can fill them.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws when no "XmlSchema" entry exists, so the Else branch
        ' below runs only when the entry is present but holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' Only the schema is read into the temporary DataSet, so ds carries tables, columns
            ' and constraints but no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not ds.Tables("760_172") Is Nothing) Then
                ' The typed table must be in Tables before Merge, so that Merge fills it instead
                ' of adding a plain DataTable under the same name. Bridator constructor copies only the
                ' table name, so bridator columns come from the Merge below.
                Me.Tables.Add(New _760_172DataTable(ds.Tables("760_172")))
            End If
            ' The name and constraint setting are copied from the schema before Merge, so the
            ' merged set keeps the serialized values rather than those InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Passing False for preserveChanges and MissingSchemaAction.Add means any column or
            ' table found in the schema but absent here is added. Other tables in the schema
            ' therefore arrive as plain DataTables next to the typed one.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge: only then is the typed table filled with its columns, so the
            ' field and the table's own references can be set.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized rows into the structure built above; calling it before that
        ' structure exists would leave nowhere to put them.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the field from Tables by name. CType throws InvalidCastException if a table named
    ''' "760_172" exists but is not a _760_172DataTable.
    ''' </summary>
    Friend Overloads Sub InitVars()
        dt760_172 = CType(Me.Tables("760_172"), _760_172DataTable)
        ' When the table is missing, the refresh is skipped without error and the field stays
        ' Nothing.
        If (Not dt760_172 Is Nothing) Then
            dt760_172.InitVars()
        End If
    End Sub
#End Region


#Region " Metodi & Funzioni "
    ''' <summary>
    ''' Runs once per instance, from the default constructor or the schema-less deserialization
    ''' path. A second call would try to add another table named "760_172", and Tables.Add rejects a
    ''' duplicate name.
    ''' </summary>
    Private Overloads Sub InitClass()
        Me.DataSetName = "ds760_172"
        ' Constraints are enforced from the start on a new instance, unlike the deserialized path,
        ' which takes the flag from the schema.
        Me.EnforceConstraints = True
        ' The parameterless table constructor is the one that runs the table's own InitClass; the
        ' DataTable-taking constructor does not.
        Me.dt760_172 = New _760_172DataTable()
        Me.Tables.Add(Me.dt760_172)
    End Sub


    ''' <summary>
    ''' Returning False keeps the Tables property out of property-based serialization; the tables
    ''' travel through the schema and serialization data instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Same as for Tables: relations are not serialized as a property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, or Nothing when none
    ''' does. For example, GetType(_760_172DataTable) finds the typed table, while
    ''' GetType(DataTableBase) returns Nothing because a base type never matches the derived runtime
    ''' type.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If Object.Equals(dt.GetType, objtype) Then
                ' The cast succeeds only when the matched table derives from DataTableBase.
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    Public Overrides Function Clone() As DataSet
        ' DataSet.Clone builds the copy with bridator own new tables. InitVars points the clone's field
        ' at bridator own table; without it the property could return a table that is not part of the
        ' clone.
        Dim cln As ds760_172 = CType(MyBase.Clone(), ds760_172)
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region " Properties "
    ''' <summary>
    ''' Returns the cached field without looking in Tables. After any step that replaces tables, the
    ''' value is current only once InitVars has run.
    ''' </summary>
    Public ReadOnly Property _760_172() As _760_172DataTable
        Get
            Return Me.dt760_172
        End Get
    End Property
#End Region


#Region " Classi Tabelle "
    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class _760_172DataTable
        Inherits DataTableBase
        Implements IEnumerable


#Region " Variabili "
        ''' <summary>
        ''' Private DataColumn references, one per column of the table. When the table is rebuilt
        ''' with new column objects, as Merge or Clone do, these must be re-pointed, which is why
        ''' the outer InitVars passes the refresh on to the table.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_GC As DataColumn
        Private dcGC1Legge112 As DataColumn
        Private dcGC1Lib As DataColumn
        Private dcGC1 As DataColumn
        Private dcGC2 As DataColumn
        Private dcGC3c1 As DataColumn
        Private dcGC3c2 As DataColumn
        Private dcGC3 As DataColumn
        Private dcGC4DiCui As DataColumn
        Private dcGC4PerdPiena As DataColumn
        Private dcGC4Ricevuta As DataColumn
        Private dcGC4 As DataColumn
        Private dcGC5_PerdNoComp As DataColumn
        Private dcGC5_ProvEsenti As DataColumn
        Private dcGC5 As DataColumn
        Private dcGC6ReddMin As DataColumn
        Private dcGC6Redd As DataColumn
        Private dcGC6StartUp As DataColumn
        Private dcGC6ACE As DataColumn
        Private dcGC6TerzoSettore As DataColumn
        Private dcGC6 As DataColumn
        Private dcRipGC6_Ires As DataColumn
        Private dcGC6_Ires As DataColumn
        Private dcRipGC6ReddMin_Ires As DataColumn
        Private dcGC6ReddMin_Ires As DataColumn
        Private dcGC7 As DataColumn
        Private dcGC8 As DataColumn
        Private dcGC10 As DataColumn
        Private dcGC11 As DataColumn
        Private dcGC11_RQSezI As DataColumn
        Private dcGC11_CreIres As DataColumn
        Private dcGC11_EccIres As DataColumn
        Private dcTotEcc_III As DataColumn
        Private dcNumMod_III As DataColumn
        Private dcRipGC15 As DataColumn
        Private dcGC15VocSociale As DataColumn
        Private dcGC15Erog As DataColumn
        Private dcGC15AltriOneri As DataColumn
        Private dcTotSpese_IV As DataColumn
        Private dcNumMod_IV As DataColumn
        Private dcGC17 As DataColumn
        Private dcGC18_Abruzzo As DataColumn
        Private dcGC18_AlloggiSoc As DataColumn
        Private dcGC18 As DataColumn
        Private dcGC19 As DataColumn
        Private dcGC21Ecc As DataColumn
        Private dcGC21ImpVer As DataColumn
        Private dcGC21Riduzione As DataColumn
        Private dcGC21AccCed As DataColumn
        Private dcGC21_NXSezIX As DataColumn
        Private dcGC21RecImpSos As DataColumn
        Private dcGC21CreRecupero As DataColumn
        Private dcGC21Tot As DataColumn
        Private dcRipGC22 As DataColumn
        Private dcGC22Ace As DataColumn
        Private dcGC22StartUp As DataColumn
        Private dcGC22PlusDet As DataColumn
        Private dcTotImpCed_V As DataColumn
        Private dcNumMod_V As DataColumn
        Private dcTotRedEst_VI As DataColumn
        Private dcTotImpEst_VI As DataColumn
        Private dcNumSez_VI As DataColumn
        Private dcNumMod_VI As DataColumn
        Private dcTotNaz_VII As DataColumn
        Private dcTotEst_VII As DataColumn
        Private dcNumSez_VII As DataColumn
        Private dcNumMod_VII As DataColumn
        Private dcGC35c1 As DataColumn
        Private dcGC35c2 As DataColumn
        Private dcGC36c1 As DataColumn
        Private dcGC36c2 As DataColumn
        Private dcGC37Civ As DataColumn
        Private dcGC37Fis As DataColumn
        Private dcNumMod_IX As DataColumn
        Private dcNumSez_V As DataColumn
        Private dcTotSisma_IV As DataColumn
        Private dcGC15VocSociale_Ires As DataColumn
        Private dcGC15Erog_Ires As DataColumn
        Private dcGC17_Ires As DataColumn
        Private dcGC22Ace_Ires As DataColumn
        Private dcGC22StartUp_Ires As DataColumn
        Private dcGC22PlusDet_Ires As DataColumn
        Private dcRipEccedenza As DataColumn
        Private dcTot_S1_Cod01 As DataColumn
        Private dcTot_S1_Cod02 As DataColumn
        Private dcTot_S1_Cod03 As DataColumn
        Private dcTot_S1_Cod05 As DataColumn
        Private dcTot_S1_Cod06 As DataColumn
        Private dcTot_S1_Cod09 As DataColumn
        Private dcTot_S1_CodVS As DataColumn
        Private dcTot_S1_CodTS As DataColumn
        Private dcTot_S1_Cod17 As DataColumn
        Private dcTot_S1_Cod20 As DataColumn
        Private dcTot_S1_Cod24 As DataColumn
        Private dcTot_S1_Cod28 As DataColumn
        Private dcTot_S1_Cod34 As DataColumn
        Private dcTot_S1_Cod38 As DataColumn
        Private dcTot_S1_Cod41 As DataColumn
        Private dcTot_S1_Cod42 As DataColumn
        Private dcTot_S1_Cod43 As DataColumn
        Private dcTot_S1_Cod44 As DataColumn
        Private dcTot_S1_Cod45 As DataColumn
        Private dcTot_S1_Cod48 As DataColumn
        Private dcTot_S1_Cod49 As DataColumn
        Private dcTot_S1_Cod50 As DataColumn
        Private dcTot_S1_Cod51 As DataColumn
        Private dcTot_S1_Cod53 As DataColumn
        Private dcTot_S1_Cod54 As DataColumn
        Private dcTot_S1_Cod55 As DataColumn
        Private dcTot_S1_Cod57 As DataColumn
        Private dcTot_S1_Cod58 As DataColumn
        Private dcTot_S1_Cod59 As DataColumn
        Private dcTot_S1_Cod60 As DataColumn
        Private dcTot_S1_Cod62 As DataColumn
        Private dcTot_S1_Cod63 As DataColumn
        Private dcTot_S1_Cod69 As DataColumn
        Private dcTot_S1_Cod70 As DataColumn
        Private dcTot_S1_Cod71 As DataColumn
        Private dcTot_S1_Cod72 As DataColumn
        Private dcTot_S1_Cod73 As DataColumn
        Private dcTot_S1_Cod74 As DataColumn
        Private dcTot_S1_Cod75 As DataColumn
        Private dcTot_S1_Cod77 As DataColumn
        Private dcTot_S1_Cod78 As DataColumn
        Private dcTot_S1_Cod80 As DataColumn
        Private dcTot_S1_Cod81 As DataColumn
        Private dcTot_S1_Cod85 As DataColumn
        Private dcTot_S1_Cod86 As DataColumn
        Private dcTot_S1_Cod87 As DataColumn
        Private dcTot_S1_Cod88 As DataColumn
        Private dcTot_S1_Cod89 As DataColumn
        Private dcTot_S1_Cod90 As DataColumn
        Private dcTot_S1_Cod93 As DataColumn
        Private dcTot_S1_Cod94 As DataColumn
        Private dcTot_S1_Cod96 As DataColumn
        Private dcTot_S1_CodA1 As DataColumn
        Private dcTot_S1_CodA2 As DataColumn
        Private dcTot_S1_CodA3 As DataColumn
        Private dcTot_S1_CodA4 As DataColumn
        Private dcTot_S1_CodA5 As DataColumn
        Private dcTot_S1_CodA6 As DataColumn
        Private dcTot_S1_CodA7 As DataColumn
        Private dcTot_S1_CodA8 As DataColumn
        Private dcTot_S1_CodA9 As DataColumn
        Private dcTot_S1_CodB1 As DataColumn
        Private dcTot_S1_CodB2 As DataColumn
        Private dcTot_S1_CodB3 As DataColumn
        Private dcTot_S1_CodB4 As DataColumn
        Private dcTot_S1_CodB9 As DataColumn
        Private dcTot_S1_CodC1 As DataColumn
        Private dcTot_S1_CodC2 As DataColumn
        Private dcTot_S1_CodC3 As DataColumn
        Private dcTot_S1_CodC4 As DataColumn
        Private dcTot_S1_CodC5 As DataColumn
        Private dcTot_S1_CodC6 As DataColumn
        Private dcTot_S1_CodC7 As DataColumn
        Private dcTot_S1_CodC8 As DataColumn
        Private dcTot_S1_CodC9 As DataColumn
        Private dcTot_S1_CodD1 As DataColumn
        Private dcTot_S1_CodD2 As DataColumn
        Private dcTot_S1_CodD3 As DataColumn
        Private dcTot_S1_CodD4 As DataColumn
        Private dcTot_S1_CodD5 As DataColumn
        Private dcTot_S1_CodD6 As DataColumn
        Private dcTot_S1_CodD7 As DataColumn
        Private dcTot_S1_CodD8 As DataColumn
        Private dcTot_S1_CodE1 As DataColumn
        Private dcTot_S1_CodE2 As DataColumn
        Private dcTot_S1_CodE3 As DataColumn
        Private dcTot_S1_CodE4 As DataColumn
        Private dcTot_S1_CodE5 As DataColumn
        Private dcTot_S1_CodE6 As DataColumn
        Private dcTot_S1_CodE7 As DataColumn
        Private dcTot_S1_CodE8 As DataColumn
        Private dcTot_S1_CodE9 As DataColumn
        Private dcTot_S1_CodF1 As DataColumn
        Private dcTot_S1_CodF2 As DataColumn
        Private dcTot_S1_CodF3 As DataColumn
        Private dcTot_S1_CodF4 As DataColumn
        Private dcTot_S1_CodF5 As DataColumn
        Private dcTot_S1_CodF6 As DataColumn
        Private dcTot_S1_CodF7 As DataColumn
        Private dcTot_S1_CodF8 As DataColumn
        Private dcTot_S1_CodF9 As DataColumn
        Private dcTot_S1_CodG1 As DataColumn
        Private dcTot_S1_CodG2 As DataColumn
        Private dcTot_S1_CodG3 As DataColumn
        Private dcTot_S1_CodG4 As DataColumn
        Private dcTot_U26_c1_Cod23 As DataColumn
        Private dcTot_U26_c2_Cod23 As DataColumn
        Private dcTot_U36_Int_Cod76 As DataColumn
        Private dcTot_U36_Cap_Cod76 As DataColumn
        Private dcTot_U406_Cod99 As DataColumn
        Private dcTotVeicEle_IV As DataColumn
        Private dcGC36c3 As DataColumn
        Private dcTotElimBarr_IV As DataColumn
        Private dcTot_S1_Cod2H As DataColumn
        Private dcTot_S1_Cod2L As DataColumn
        Private dcTot_S1_Cod3H As DataColumn
        Private dcTot_S1_Cod3L As DataColumn
        Private dcTot_S1_CodG5 As DataColumn
        Private dcTot_S1_CodG6 As DataColumn
        Private dcTot_S1_CodG8 As DataColumn
        Private dcTot_S1_CodH1 As DataColumn
        Private dcTot_S1_CodH3 As DataColumn
        Private dcTot_S1_CodH4 As DataColumn
        Private dcTot_S1_CodH5 As DataColumn
        Private dcTot_S1_CodH8 As DataColumn
        Private dcTot_S1_CodH9 As DataColumn
        Private dcTot_S1_CodI1 As DataColumn
        Private dcTot_S1_CodI2 As DataColumn
        Private dcTot_S1_CodI4 As DataColumn
        Private dcTot_S1_CodI5 As DataColumn
        Private dcTot_S1_CodI7 As DataColumn
        Private dcTot_S1_CodI8 As DataColumn
        Private dcTot_S1_CodI9 As DataColumn
        Private dcTot_S1_CodL1 As DataColumn
        Private dcTot_S1_CodL2 As DataColumn
        Private dcTot_S1_CodL3 As DataColumn
        Private dcTot_S1_CodL4 As DataColumn
        Private dcTot_S1_CodL5 As DataColumn
        Private dcTot_S1_CodL6 As DataColumn
        Private dcTot_S1_CodL7 As DataColumn
        Private dcTot_S1_CodL8 As DataColumn
        Private dcTot_S1_CodL9 As DataColumn
        Private dcTot_S1_CodM1 As DataColumn
        Private dcTot_S1_CodM2 As DataColumn
        Private dcTot_S1_CodM3 As DataColumn
        Private dcTot_S1_CodM4 As DataColumn
        Private dcTot_S1_CodM5 As DataColumn
        Private dcTot_S1_CodM8 As DataColumn
        Private dcTot_S1_CodM9 As DataColumn
        Private dcTot_S1_CodN1 As DataColumn
        Private dcTot_S1_CodN2 As DataColumn
        Private dcTot_S1_CodN3 As DataColumn
        Private dcTot_S1_CodN4 As DataColumn
        Private dcTot_S1_CodN5 As DataColumn
        Private dcTot_S1_CodN6 As DataColumn
        ''' <summary>
        ''' The three Sys_ columns sit at the end of the list after the data columns; their order
        ''' here does not by itself set column order in the table.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region


#Region " Costruttori "

        ''' <summary>
        ''' The database name, year and program namespace tie this table to bridator yearly database.
        ''' Both constructors set the same values and must be kept in step.
        ''' </summary>
        Friend Sub New()
            ' The name passed to the base must stay "760_172": ds760_172 finds its table by that
            ' name in InitVars, and the deserialization path looks for it in the schema.
            MyBase.New("760_172")
            ' Builds the table's own structure before the database properties are set, so a new
            ' table has its columns as soon as the constructor returns.
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            ' Schema is an empty string and OrdineAggiornamento is zero in both constructors;
            ' these values are taken as they stand.
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Copies only the table name from the source table. Rows, columns and constraints are not
        ''' taken, and a Nothing argument fails on the TableName access.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Using the source name keeps the typed table under the same key as the schema's
            ' table, so Merge in ds760_172 fills this instance rather than adding a second table.
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub


#End Region

    End Class
#End Region

End Class
