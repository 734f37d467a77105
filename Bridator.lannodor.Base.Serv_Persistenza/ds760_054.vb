' A typed data set that holds one table named "760_054", whose nested table type keeps a field for
' each of its columns. A new instance builds that table through InitClass. A deserialized one
' rebuilds it from the XML schema stored under "XmlSchema", merges in the rest of that schema,
' then loads the serialized data. The data set's table field and the table's column fields are
' only cached lookups into Tables and Columns. Any path that replaces tables, such as
' deserialization or Clone, must therefore end with InitVars, or the fields keep pointing at stale
' or missing objects.
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_054
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the "760_054" table, read by the _760_054 property. After InitVars it is
    ''' Nothing when the data set holds no table with that name.
    ''' </summary>
    Private dt760_054 As _760_054DataTable

#Region " Costruttore "

    Public Sub New()
        MyBase.New()
        ' A fresh instance always ends up with exactly this one table, named and typed so that
        ' InitVars and GetTabellaByType can find it later.
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It uses the schema string when one was stored and falls back to
    ''' a fresh build otherwise. Both branches then load the serialized data with
    ''' GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim s As String
        ' GetValue throws SerializationException if no "XmlSchema" entry exists at all. CStr turns
        ' a stored null into Nothing, which selects the fresh-build branch.
        s = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (s Is Nothing) Then
            Dim ds As DataSet
            ds = New DataSet()
            ' Only the structure is read here, with no rows. The data arrives afterwards through
            ' GetSerializationData.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(s)))
            ' When the schema has no "760_054" table, nothing is added here. The Merge below may
            ' still bring that table in, but as a plain DataTable, so the cast in InitVars would
            ' then fail.
            If Not (ds.Tables("760_054") Is Nothing) Then Tables.Add(New _760_054DataTable(ds.Tables("760_054")))
            ' Name and constraint setting come from the stored schema rather than the InitClass
            ' defaults, so the rebuilt set matches the one that was serialized.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' The table added above starts without the schema's columns because bridator DataTable
            ' constructor does not copy them. MissingSchemaAction.Add brings those columns,
            ' and any other tables in the schema, into this data set.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs only after Merge, because before that the wrapped table has no columns to bind.
            InitVars()
        Else
            ' With no schema, the instance is built exactly as the public constructor builds it.
            InitClass()
        End If
        ' Reads the serialized data into whatever tables the branch above produced. A table
        ' missing from the schema therefore has nowhere to receive its rows.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the table field and bridator column fields to whatever "760_054" table this data set
    ''' currently holds. Call it again after anything replaces the tables, as Clone and the
    ''' serialization constructor do.
    ''' </summary>
    Friend Sub InitVars()
        ' The name lookup yields Nothing when no such table exists, and CType of Nothing stays
        ' Nothing. A table with that name but a different type makes the cast throw
        ' InvalidCastException.
        dt760_054 = CType(Tables("760_054"), _760_054DataTable)
        ' The guard leaves the field Nothing without error when the table is absent. The column
        ' fields of a previous table are not touched.
        If Not (dt760_054 Is Nothing) Then dt760_054.InitVars()
    End Sub

    Private Sub InitClass()
        DataSetName = "ds760_054"
        ' Constraints are enforced from the start, so rows that break them are rejected as they
        ' are added.
        EnforceConstraints = True
        ' The field is assigned before the table is added, so _760_054 works at once without a
        ' call to InitVars.
        dt760_054 = New _760_054DataTable()
        Tables.Add(dt760_054)
    End Sub
#End Region

#Region " Escludo dinamicamente tabelle non necessarie "

    ''' <summary>
    ''' Returning False leaves the Tables property out of default serialization. The tables travel
    ''' instead through the schema string read in the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same treatment as for Tables. Relations are not persisted through this property either.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing if none
    ''' matches. A table of a derived type does not match bridator base type. objtype has to be a
    ''' DataTableBase type, or the cast throws InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(objtype As System.Type) As DataTableBase
        Dim table As DataTable
        For Each table In Tables
            ' Object.Equals compares the two Type objects, so only an identical runtime type
            ' matches. A Nothing objtype never matches any table, and the loop then ends by
            ' returning Nothing.
            If (Object.Equals(table.GetType, objtype)) Then
                Return CType(table, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region " 760_054 "

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_054DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field holds the column of the same name once InitVars has run. Before that, or
        ''' when the column is absent, it is Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_H As DataColumn
        Private dcTotMin_I As DataColumn
        Private dcTotRedPart_I As DataColumn
        Private dcTotPerPart_I As DataColumn
        Private dcTotPerdIll_I As DataColumn
        Private dcTotSocSemp_I As DataColumn
        Private dcTotRit_I As DataColumn
        Private dcTotCre_I As DataColumn
        Private dcTotOrd_I As DataColumn
        Private dcTotOne_I As DataColumn
        Private dcTotImpEst_I As DataColumn
        Private dcTotMin_II As DataColumn
        Private dcTotRedPart_II As DataColumn
        Private dcTotPerPart_II As DataColumn
        Private dcTotPerdIll_II As DataColumn
        Private dcTotRit_II As DataColumn
        Private dcTotOrd_II As DataColumn
        Private dcTotCre_II As DataColumn
        Private dcTotOne_II As DataColumn
        Private dcTotImpEst_II As DataColumn
        Private dcH7RedMin As DataColumn
        Private dcH7 As DataColumn
        Private dcH8 As DataColumn
        Private dcH9PerdOrd As DataColumn
        Private dcH9 As DataColumn
        Private dcH9Trust As DataColumn
        Private dcH10 As DataColumn
        Private dcH11 As DataColumn
        Private dcH12PerdPiena As DataColumn
        Private dcH12 As DataColumn
        Private dcH14 As DataColumn
        Private dcH14_TrustPN As DataColumn
        Private dcH15 As DataColumn
        Private dcH16 As DataColumn
        Private dcH16Trust As DataColumn
        Private dcH17 As DataColumn
        Private dcH17Trust As DataColumn
        Private dcH18c1 As DataColumn
        Private dcH18c2 As DataColumn
        Private dcH18c1Trust As DataColumn
        Private dcH18Trust_PN As DataColumn
        Private dcH19Trust_PN As DataColumn
        Private dcH19 As DataColumn
        Private dcH20 As DataColumn
        Private dcH21 As DataColumn
        Private dcH22 As DataColumn
        Private dcH22Trust_PN As DataColumn
        Private dcH23 As DataColumn
        Private dcH23Trust As DataColumn
        Private dcTotReddOrd_I As DataColumn
        Private dcTotReddOrd_II As DataColumn
        Private dcTotPerdOrd_I As DataColumn
        Private dcTotPerdOrd_II As DataColumn
        Private dcTotPerdOrdPiena_I As DataColumn
        Private dcTotPerdOrdPiena_II As DataColumn
        Private dcTotPerdOrdPiena As DataColumn
        Private dcTotAccCed As DataColumn
        Private dcNumRS61 As DataColumn
        Private dcNumSezI As DataColumn
        Private dcNumSezII As DataColumn
        Private dcTotMin_I_Ires As DataColumn
        Private dcTotRedPart_I_Ires As DataColumn
        Private dcTotPerPart_I_Ires As DataColumn
        Private dcTotPerdIll_I_Ires As DataColumn
        Private dcTotSocSemp_I_Ires As DataColumn
        Private dcTotMin_II_Ires As DataColumn
        Private dcTotRedPart_II_Ires As DataColumn
        Private dcTotPerPart_II_Ires As DataColumn
        Private dcTotPerdIll_II_Ires As DataColumn
        Private dcH7RedMin_Ires As DataColumn
        Private dcH7_Ires As DataColumn
        Private dcH8_Ires As DataColumn
        Private dcH9_Perd_Ires As DataColumn
        Private dcH9PerdOrd_Ires As DataColumn
        Private dcH9_Ires As DataColumn
        Private dcH9PerditeResidue_Ire As DataColumn
        Private dcH9_TrustIll_Ires As DataColumn
        Private dcH10_Ires As DataColumn
        Private dcH11_Ires As DataColumn
        Private dcH12PerdPiena_Ires As DataColumn
        Private dcH12_Ires As DataColumn
        Private dcH14_Ires As DataColumn
        Private dcH14_TrustPN_Ires As DataColumn
        Private dcH15_Ires As DataColumn
        Private dcH16Trust_Ires As DataColumn
        Private dcH16_Ires As DataColumn
        Private dcBarStudiSezI As DataColumn
        Private dcBarStudiSezII As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds a new empty table with bridator own columns. The settings below must stay
        ''' identical to those in the other constructor, or a table rebuilt from a schema would
        ''' carry different storage settings from one created new.
        ''' </summary>
        Friend Sub New()
            ' The name given to the base must stay "760_054", the key used by InitVars, by the
            ' deserialization constructor and by Merge to pair this table with the schema's table.
            MyBase.New("760_054")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the name is taken from the given table. Bridator columns arrive later through
        ''' DataSet.Merge, and InitVars has to run after that before the column fields are
        ''' usable.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Neither columns nor rows of the given table are copied. This constructor takes only
            ' the name, which Merge then uses to match the schema's table to this one.
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub InitVars()
            ' Each lookup is by column name and returns Nothing for a missing column instead of
            ' throwing. A renamed or absent column shows up only later, as a Nothing field.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalc_H = Columns("Calc_H")
            dcTotMin_I = Columns("TotMin_I")
            dcTotRedPart_I = Columns("TotRedPart_I")
            dcTotPerPart_I = Columns("TotPerPart_I")
            dcTotPerdIll_I = Columns("TotPerdIll_I")
            dcTotSocSemp_I = Columns("TotSocSemp_I")
            dcTotRit_I = Columns("TotRit_I")
            dcTotCre_I = Columns("TotCre_I")
            dcTotOrd_I = Columns("TotOrd_I")
            dcTotOne_I = Columns("TotOne_I")
            dcTotImpEst_I = Columns("TotImpEst_I")
            dcTotMin_II = Columns("TotMin_II")
            dcTotRedPart_II = Columns("TotRedPart_II")
            dcTotPerPart_II = Columns("TotPerPart_II")
            dcTotPerdIll_II = Columns("TotPerdIll_II")
            dcTotRit_II = Columns("TotRit_II")
            dcTotOrd_II = Columns("TotOrd_II")
            dcTotCre_II = Columns("TotCre_II")
            dcTotOne_II = Columns("TotOne_II")
            dcTotImpEst_II = Columns("TotImpEst_II")
            dcH7RedMin = Columns("H7RedMin")
            dcH7 = Columns("H7")
            dcH8 = Columns("H8")
            dcH9PerdOrd = Columns("H9PerdOrd")
            dcH9 = Columns("H9")
            dcH9Trust = Columns("H9Trust")
            dcH10 = Columns("H10")
            dcH11 = Columns("H11")
            dcH12PerdPiena = Columns("H12PerdPiena")
            dcH12 = Columns("H12")
            dcH14 = Columns("H14")
            dcH14_TrustPN = Columns("H14_TrustPN")
            dcH15 = Columns("H15")
            dcH16 = Columns("H16")
            dcH16Trust = Columns("H16Trust")
            dcH17 = Columns("H17")
            dcH17Trust = Columns("H17Trust")
            dcH18c1 = Columns("H18c1")
            dcH18c2 = Columns("H18c2")
            dcH18c1Trust = Columns("H18c1Trust")
            dcH18Trust_PN = Columns("H18Trust_PN")
            dcH19Trust_PN = Columns("H19Trust_PN")
            dcH19 = Columns("H19")
            dcH20 = Columns("H20")
            dcH21 = Columns("H21")
            dcH22 = Columns("H22")
            dcH22Trust_PN = Columns("H22Trust_PN")
            dcH23 = Columns("H23")
            dcH23Trust = Columns("H23Trust")
            dcTotReddOrd_I = Columns("TotReddOrd_I")
            dcTotReddOrd_II = Columns("TotReddOrd_II")
            dcTotPerdOrd_I = Columns("TotPerdOrd_I")
            dcTotPerdOrd_II = Columns("TotPerdOrd_II")
            dcTotPerdOrdPiena_I = Columns("TotPerdOrdPiena_I")
            dcTotPerdOrdPiena_II = Columns("TotPerdOrdPiena_II")
            dcTotPerdOrdPiena = Columns("TotPerdOrdPiena")
            dcTotAccCed = Columns("TotAccCed")
            dcNumRS61 = Columns("NumRS61")
            dcNumSezI = Columns("NumSezI")
            dcNumSezII = Columns("NumSezII")
            dcTotMin_I_Ires = Columns("TotMin_I_Ires")
            dcTotRedPart_I_Ires = Columns("TotRedPart_I_Ires")
            dcTotPerPart_I_Ires = Columns("TotPerPart_I_Ires")
            dcTotPerdIll_I_Ires = Columns("TotPerdIll_I_Ires")
            dcTotSocSemp_I_Ires = Columns("TotSocSemp_I_Ires")
            dcTotMin_II_Ires = Columns("TotMin_II_Ires")
            dcTotRedPart_II_Ires = Columns("TotRedPart_II_Ires")
            dcTotPerPart_II_Ires = Columns("TotPerPart_II_Ires")
            dcTotPerdIll_II_Ires = Columns("TotPerdIll_II_Ires")
            dcH7RedMin_Ires = Columns("H7RedMin_Ires")
            dcH7_Ires = Columns("H7_Ires")
            dcH8_Ires = Columns("H8_Ires")
            dcH9_Perd_Ires = Columns("H9_Perd_Ires")
            dcH9PerdOrd_Ires = Columns("H9PerdOrd_Ires")
            dcH9_Ires = Columns("H9_Ires")
            dcH9PerditeResidue_Ire = Columns("H9PerditeResidue_Ire")
            dcH9_TrustIll_Ires = Columns("H9_TrustIll_Ires")
            dcH10_Ires = Columns("H10_Ires")
            dcH11_Ires = Columns("H11_Ires")
            dcH12PerdPiena_Ires = Columns("H12PerdPiena_Ires")
            dcH12_Ires = Columns("H12_Ires")
            dcH14_Ires = Columns("H14_Ires")
            dcH14_TrustPN_Ires = Columns("H14_TrustPN_Ires")
            dcH15_Ires = Columns("H15_Ires")
            dcH16Trust_Ires = Columns("H16Trust_Ires")
            dcH16_Ires = Columns("H16_Ires")
            dcBarStudiSezI = Columns("BarStudiSezI")
            dcBarStudiSezII = Columns("BarStudiSezII")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            ' Every field is reassigned on each call. Calling InitVars again after the columns
            ' change is therefore harmless and refreshes all of them.
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

    End Class

#End Region

    ''' <summary>
    ''' May return Nothing after deserialization when the stored schema had no "760_054" table.
    ''' </summary>
    Public ReadOnly Property _760_054() As _760_054DataTable
        Get
            Return dt760_054
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_054
        ' Base Clone copies the structure without the rows. The cast relies on it producing an
        ' instance of this same derived type.
        cln = CType(MyBase.Clone, ds760_054)
        ' Rebinds the clone's cached fields to the tables the clone actually holds. Without this,
        ' _760_054 on the clone could return a table other than the one in its Tables collection.
        cln.InitVars()
        Return cln
    End Function

End Class
