' Defines a serializable typed DataSet with one table, 760_391, plus the typed table and row
' classes that expose each column as a cached field, a Column property and a row property. A fresh
' set builds the columns and a three-column unique primary key in the table's InitClass. A
' deserialized or cloned set gets its structure from a schema merge or from the base clone, and
' then calls InitVars to rebind the cached fields. The set caches its table, the table caches its
' columns and each row caches its table, so any path that replaces tables or columns must end with
' InitVars before rows are read or written.
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' This is a typed DataSet holding the single table 760_391. The serialization constructor
''' rebuilds it from an XML schema plus row data. DebuggerStepThrough makes the debugger step
''' over bridator members instead of into them.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()>
Public Class ds760_391


    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, so the _760_391 property needs no name lookup.
    ''' InitClass sets it on a fresh set, and InitVars sets it after deserialization or Clone. If
    ''' the Tables collection is changed by any other means, this field keeps pointing at the old
    ''' table until InitVars runs again.
    ''' </summary>
    Private dt760_391 As _760_391DataTable

    ''' <summary>
    ''' Builds an empty set that holds one empty 760_391 table with all its columns, the
    ''' Sys_Identity counter and the composite key already in place, ready for New_760_391Row and
    ''' Add_760_391Row. No rows exist after this constructor; callers fill the table.
    ''' </summary>
    Public Sub New()
        ' The base constructor runs before InitClass, so the set exists before bridator table is
        ' added.
        MyBase.New()

        Me.InitClass()

    End Sub

#Region "costruttore per informazione seriale"
    ''' <summary>
    ''' Rebuilds the set during binary deserialization in two phases. First comes the structure,
    ''' taken from the XmlSchema entry or, when that entry is null, from InitClass. Then come the
    ''' rows, taken from GetSerializationData. No base constructor is named here, so Visual Basic
    ''' calls the parameterless base constructor implicitly before the first line runs.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        ' SerializationInfo.GetValue throws SerializationException when the stream has no
        ' XmlSchema entry at all. The Nothing test below therefore covers only an entry that is
        ' present but null, and in that case the set falls back to the InitClass layout.
        Dim XmlSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (XmlSchema Is Nothing) Then

            ' A throwaway DataSet receives the schema, so reading it cannot disturb this instance.
            ' Only the typed table's structure and the set-level name and constraint mode are
            ' taken from it.
            Dim ds As DataSet = New DataSet
            ' Reads structure only (tables, columns and constraints) and no rows. A malformed
            ' schema string makes ReadXmlSchema throw, and deserialization of the whole set then
            ' fails.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(XmlSchema)))

            ' Only a table named exactly 760_391 is wrapped in the typed class. If the schema has
            ' no such table, nothing is registered here, InitVars later finds no table, and the
            ' _760_391 property returns Nothing.
            If Not (ds.Tables("760_391") Is Nothing) Then
                ' The typed table is created through the constructor that copies only the name, so
                ' it starts with no columns and no key, and its structure arrives through the
                ' Merge below. Because Merge matches tables by name, registering the typed
                ' instance first makes Merge fill this instance instead of adding a plain
                ' DataTable named 760_391.
                Tables.Add(New _760_391DataTable(ds.Tables("760_391")))
            End If

            ' The name and the constraint mode come from the serialized set, not from the
            ' InitClass defaults. A set serialized with EnforceConstraints False therefore comes
            ' back with it still False, and the unique key is not checked until someone turns it
            ' on.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' MissingSchemaAction.Add is what gives the empty typed table bridator columns from the
            ' schema, so this Merge must run after the table is registered and before
            ' InitVars. InitVars looks columns up by name, and running it earlier would leave
            ' every column field Nothing.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)

            Me.InitVars()

        Else

            ' With no schema, the structure is built exactly as in the public constructor. The
            ' rows read afterwards must then fit the InitClass column layout and key, or
            ' GetSerializationData fails on them.
            Me.InitClass()

        End If

        ' This reads the serialized rows into the tables built above. It must stay after both
        ' branches, because it needs the table and bridator columns to exist already.
        Me.GetSerializationData(info, context)

    End Sub
#End Region


    ''' <summary>
    ''' This rebinds the cached field after deserialization or Clone, when the table in the
    ''' collection may not be the one InitClass created. It then lets the table rebind bridator own
    ''' column fields.
    ''' </summary>
    Friend Sub InitVars()

        ' Tables("760_391") returns Nothing when no such table exists, CType passes Nothing
        ' through, and the test below handles that case. A table of that name that is a plain
        ' DataTable rather than the typed class makes this CType throw InvalidCastException.
        Me.dt760_391 = CType(Me.Tables("760_391"), _760_391DataTable)

        If Not Me.dt760_391 Is Nothing Then
            ' Delegates to the table, which rebinds each of its column fields by name. Without
            ' this call, the typed row properties would find their column fields Nothing, or still
            ' pointing at columns of another table instance.
            Me.dt760_391.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the structure of a fresh set. The typed table's own constructor creates its columns
    ''' and the unique key, so the table is complete by the time Tables.Add runs, and the cached
    ''' field and the collection hold the same instance.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_391"

        ' With constraints enforced, the unique key on ChiavePadre, ChiaveCustom and Sys_NumArc
        ' and the non-null rules on the key columns, Sys_Identity and Sys_NumDic are checked as
        ' each row is added or changed, not left to a later validation.
        Me.EnforceConstraints = True

        Me.dt760_391 = New _760_391DataTable()
        Tables.Add(Me.dt760_391)

    End Sub

    ''' <summary>
    ''' Returning False keeps design-time code serialization from writing the Tables collection out
    ''' as a property. The table is rebuilt by InitClass or by the serialization constructor, not
    ''' from persisted property values.
    ''' </summary>
    Protected Overrides Overloads Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise not persisted as a property; this set defines none of bridator own.
    ''' </summary>
    Protected Overrides Overloads Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches.
    ''' Object.Equals on Type objects compares type identity, so a base type does not match a
    ''' derived table. For example, GetType(_760_391DataTable) returns the 760_391 table, while
    ''' GetType(DataTable) or GetType(DataTableBase) returns Nothing. Passing Nothing also returns
    ''' Nothing, since no table's type equals Nothing.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                ' The cast expects objtype to derive from DataTableBase. A matching table of any
                ' other DataTable type makes CType throw InvalidCastException instead of
                ' returning.
                Return CType(dt, DataTableBase)
            End If
        Next dt

        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the cached field rather than a fresh lookup, so it reflects the table bound by the
    ''' last InitClass or InitVars. It is Nothing after deserializing a schema that lacked 760_391.
    ''' </summary>
    Public Overloads ReadOnly Property _760_391() As _760_391DataTable
        Get
            Return Me.dt760_391
        End Get
    End Property

    ''' <summary>
    ''' Copies structure only, with no rows. The cast holds because the base Clone produces an
    ''' instance of this same class. InitVars then binds the clone's cached table and column fields
    ''' to the clone's own table, so typed access on the clone addresses its own columns and not
    ''' those of the source set.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_391 = CType(MyBase.Clone, ds760_391)
        cln.InitVars()
        Return cln
    End Function



    ''' <summary>
    ''' This is the typed table for 760_391. Bridator rules are a composite unique key on
    ''' ChiavePadre, ChiaveCustom and Sys_NumArc, a required Sys_NumDic, an auto-numbered
    ''' Sys_Identity, and MaxLength caps on the String columns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _760_391DataTable
        Inherits DataTableBase
        Implements IEnumerable
        ''' <summary>
        ''' Each dc field caches one column object. InitClass creates and assigns the fields on a
        ''' fresh table, and InitVars reassigns them by name when the columns came from a schema
        ''' merge or a clone. The Column properties and every typed row accessor go through these
        ''' fields, so a field left Nothing breaks every access to that column.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCalc_H As System.Data.DataColumn
        Private dcTotMin_I As System.Data.DataColumn
        Private dcTotRedPart_I As System.Data.DataColumn
        Private dcTotPerPart_I As System.Data.DataColumn
        Private dcTotPerdIll_I As System.Data.DataColumn
        Private dcTotSocSemp_I As System.Data.DataColumn
        Private dcTotRit_I As System.Data.DataColumn
        Private dcTotCre_I As System.Data.DataColumn
        Private dcTotOrd_I As System.Data.DataColumn
        Private dcTotImpEst_I As System.Data.DataColumn
        Private dcTotImpEst_II As System.Data.DataColumn
        Private dcTotOne_I As System.Data.DataColumn
        Private dcTotMin_II As System.Data.DataColumn
        Private dcTotRedPart_II As System.Data.DataColumn
        Private dcTotPerPart_II As System.Data.DataColumn
        Private dcTotPerdIll_II As System.Data.DataColumn
        Private dcTotRit_II As System.Data.DataColumn
        Private dcTotOrd_II As System.Data.DataColumn
        Private dcTotCre_II As System.Data.DataColumn
        Private dcTotOne_II As System.Data.DataColumn
        Private dcH7RedMin As System.Data.DataColumn
        Private dcH7 As System.Data.DataColumn
        Private dcH8 As System.Data.DataColumn
        Private dcH9PerdOrd As System.Data.DataColumn
        Private dcH9 As System.Data.DataColumn
        Private dcH10 As System.Data.DataColumn
        Private dcH11 As System.Data.DataColumn
        Private dcH12PerdPiena As System.Data.DataColumn
        Private dcH12 As System.Data.DataColumn
        Private dcH14 As System.Data.DataColumn
        Private dcH15 As System.Data.DataColumn
        Private dcH16 As System.Data.DataColumn
        Private dcH17 As System.Data.DataColumn
        Private dcH18c1 As System.Data.DataColumn
        Private dcH18c2 As System.Data.DataColumn
        Private dcH19 As System.Data.DataColumn
        Private dcH20 As System.Data.DataColumn
        Private dcH21 As System.Data.DataColumn
        Private dcH22 As System.Data.DataColumn
        Private dcH23 As System.Data.DataColumn
        Private dcTotReddOrd_I As System.Data.DataColumn
        Private dcTotReddOrd_II As System.Data.DataColumn
        Private dcTotReddOrd As System.Data.DataColumn
        Private dcTotPerdOrd_I As System.Data.DataColumn
        Private dcTotPerdOrd_II As System.Data.DataColumn
        Private dcTotPerdOrd As System.Data.DataColumn
        Private dcTotPerdOrdPiena_I As System.Data.DataColumn
        Private dcTotPerdOrdPiena_II As System.Data.DataColumn
        Private dcTotPerdOrdPiena As System.Data.DataColumn
        Private dcNumSezI As System.Data.DataColumn
        Private dcNumSezII As System.Data.DataColumn
        Private dcTotMin_I_Ires As System.Data.DataColumn
        Private dcTotRedPart_I_Ires As System.Data.DataColumn
        Private dcTotPerPart_I_Ires As System.Data.DataColumn
        Private dcTotPerdIll_I_Ires As System.Data.DataColumn
        Private dcTotSocSemp_I_Ires As System.Data.DataColumn
        Private dcTotMin_II_Ires As System.Data.DataColumn
        Private dcTotRedPart_II_Ires As System.Data.DataColumn
        Private dcTotPerPart_II_Ires As System.Data.DataColumn
        Private dcTotPerdIll_II_Ires As System.Data.DataColumn
        Private dcH7RedMin_Ires As System.Data.DataColumn
        Private dcH7_Ires As System.Data.DataColumn
        Private dcH8_Ires As System.Data.DataColumn
        Private dcH9PerditeResidue_Ire As System.Data.DataColumn
        Private dcH9_Ires As System.Data.DataColumn
        Private dcH10Flag As System.Data.DataColumn
        Private dcH10Flag_Ires As System.Data.DataColumn
        Private dcH10_Ires As System.Data.DataColumn
        Private dcH11_Ires As System.Data.DataColumn
        Private dcH12PerdPiena_Ires As System.Data.DataColumn
        Private dcH12_Ires As System.Data.DataColumn
        Private dcH14_Ires As System.Data.DataColumn
        Private dcH15_Ires As System.Data.DataColumn
        Private dcH16_Ires As System.Data.DataColumn
        Private dcBarStudiSezI As System.Data.DataColumn
        Private dcBarStudiSezII As System.Data.DataColumn
        Private dcH18c1Trust As System.Data.DataColumn
        Private dcH23Trust As System.Data.DataColumn
        Private dcH12FlagPerdPiena As System.Data.DataColumn
        Private dcH12Flag As System.Data.DataColumn
        Private dcProvenienza As System.Data.DataColumn
        Private dcH12FlagPerdPiena_Ire As System.Data.DataColumn
        Private dcH12Flag_Ires As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Builds a complete fresh table. The name passed to the base is the name the set uses in
        ''' Tables("760_391") lookups and in schema merges, and InitClass adds the columns and the
        ''' key before the base properties below are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_391")

            InitClass()

            ' Both constructors assign the same five base properties with the same values. A
            ' change to one block has to be repeated in the other, or tables rebuilt through the
            ' shell constructor would carry different settings from fresh ones.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Builds an empty shell that copies only the TableName of the given table. No columns,
        ''' rows or constraints are taken from it, and InitClass is not called. The serialization
        ''' constructor fills the shell afterwards with Merge followed by InitVars; used without
        ''' those steps, its column fields stay Nothing.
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
        ''' Each field is looked up by column name. A name missing from the table leaves bridator
        ''' field Nothing, and the matching row property then fails on access with
        ''' NullReferenceException. Every string here must match the name given in InitClass.
        ''' </summary>
        Friend Sub InitVars()

            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_H = MyBase.Columns("Calc_H")
            Me.dcTotMin_I = MyBase.Columns("TotMin_I")
            Me.dcTotRedPart_I = MyBase.Columns("TotRedPart_I")
            Me.dcTotPerPart_I = MyBase.Columns("TotPerPart_I")
            Me.dcTotPerdIll_I = MyBase.Columns("TotPerdIll_I")
            Me.dcTotSocSemp_I = MyBase.Columns("TotSocSemp_I")
            Me.dcTotRit_I = MyBase.Columns("TotRit_I")
            Me.dcTotCre_I = MyBase.Columns("TotCre_I")
            Me.dcTotOrd_I = MyBase.Columns("TotOrd_I")
            Me.dcTotImpEst_I = MyBase.Columns("TotImpEst_I")
            Me.dcTotImpEst_II = MyBase.Columns("TotImpEst_II")
            Me.dcTotOne_I = MyBase.Columns("TotOne_I")
            Me.dcTotMin_II = MyBase.Columns("TotMin_II")
            Me.dcTotRedPart_II = MyBase.Columns("TotRedPart_II")
            Me.dcTotPerPart_II = MyBase.Columns("TotPerPart_II")
            Me.dcTotPerdIll_II = MyBase.Columns("TotPerdIll_II")
            Me.dcTotRit_II = MyBase.Columns("TotRit_II")
            Me.dcTotOrd_II = MyBase.Columns("TotOrd_II")
            Me.dcTotCre_II = MyBase.Columns("TotCre_II")
            Me.dcTotOne_II = MyBase.Columns("TotOne_II")
            Me.dcH7RedMin = MyBase.Columns("H7RedMin")
            Me.dcH7 = MyBase.Columns("H7")
            Me.dcH8 = MyBase.Columns("H8")
            Me.dcH9PerdOrd = MyBase.Columns("H9PerdOrd")
            Me.dcH9 = MyBase.Columns("H9")
            Me.dcH10 = MyBase.Columns("H10")
            Me.dcH11 = MyBase.Columns("H11")
            Me.dcH12PerdPiena = MyBase.Columns("H12PerdPiena")
            Me.dcH12 = MyBase.Columns("H12")
            Me.dcH14 = MyBase.Columns("H14")
            Me.dcH15 = MyBase.Columns("H15")
            Me.dcH16 = MyBase.Columns("H16")
            Me.dcH17 = MyBase.Columns("H17")
            Me.dcH18c1 = MyBase.Columns("H18c1")
            Me.dcH18c2 = MyBase.Columns("H18c2")
            Me.dcH19 = MyBase.Columns("H19")
            Me.dcH20 = MyBase.Columns("H20")
            Me.dcH21 = MyBase.Columns("H21")
            Me.dcH22 = MyBase.Columns("H22")
            Me.dcH23 = MyBase.Columns("H23")
            Me.dcTotReddOrd_I = MyBase.Columns("TotReddOrd_I")
            Me.dcTotReddOrd_II = MyBase.Columns("TotReddOrd_II")
            Me.dcTotReddOrd = MyBase.Columns("TotReddOrd")
            Me.dcTotPerdOrd_I = MyBase.Columns("TotPerdOrd_I")
            Me.dcTotPerdOrd_II = MyBase.Columns("TotPerdOrd_II")
            Me.dcTotPerdOrd = MyBase.Columns("TotPerdOrd")
            Me.dcTotPerdOrdPiena_I = MyBase.Columns("TotPerdOrdPiena_I")
            Me.dcTotPerdOrdPiena_II = MyBase.Columns("TotPerdOrdPiena_II")
            Me.dcTotPerdOrdPiena = MyBase.Columns("TotPerdOrdPiena")
            Me.dcNumSezI = MyBase.Columns("NumSezI")
            Me.dcNumSezII = MyBase.Columns("NumSezII")
            Me.dcTotMin_I_Ires = MyBase.Columns("TotMin_I_Ires")
            Me.dcTotRedPart_I_Ires = MyBase.Columns("TotRedPart_I_Ires")
            Me.dcTotPerPart_I_Ires = MyBase.Columns("TotPerPart_I_Ires")
            Me.dcTotPerdIll_I_Ires = MyBase.Columns("TotPerdIll_I_Ires")
            Me.dcTotSocSemp_I_Ires = MyBase.Columns("TotSocSemp_I_Ires")
            Me.dcTotMin_II_Ires = MyBase.Columns("TotMin_II_Ires")
            Me.dcTotRedPart_II_Ires = MyBase.Columns("TotRedPart_II_Ires")
            Me.dcTotPerPart_II_Ires = MyBase.Columns("TotPerPart_II_Ires")
            Me.dcTotPerdIll_II_Ires = MyBase.Columns("TotPerdIll_II_Ires")
            Me.dcH7RedMin_Ires = MyBase.Columns("H7RedMin_Ires")
            Me.dcH7_Ires = MyBase.Columns("H7_Ires")
            Me.dcH8_Ires = MyBase.Columns("H8_Ires")
            Me.dcH9PerditeResidue_Ire = MyBase.Columns("H9PerditeResidue_Ire")
            Me.dcH9_Ires = MyBase.Columns("H9_Ires")
            Me.dcH10Flag = MyBase.Columns("H10Flag")
            Me.dcH10Flag_Ires = MyBase.Columns("H10Flag_Ires")
            Me.dcH10_Ires = MyBase.Columns("H10_Ires")
            Me.dcH11_Ires = MyBase.Columns("H11_Ires")
            Me.dcH12PerdPiena_Ires = MyBase.Columns("H12PerdPiena_Ires")
            Me.dcH12_Ires = MyBase.Columns("H12_Ires")
            Me.dcH14_Ires = MyBase.Columns("H14_Ires")
            Me.dcH15_Ires = MyBase.Columns("H15_Ires")
            Me.dcH16_Ires = MyBase.Columns("H16_Ires")
            Me.dcBarStudiSezI = MyBase.Columns("BarStudiSezI")
            Me.dcBarStudiSezII = MyBase.Columns("BarStudiSezII")
            Me.dcH18c1Trust = MyBase.Columns("H18c1Trust")
            Me.dcH23Trust = MyBase.Columns("H23Trust")
            Me.dcH12FlagPerdPiena = MyBase.Columns("H12FlagPerdPiena")
            Me.dcH12Flag = MyBase.Columns("H12Flag")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcH12FlagPerdPiena_Ire = MyBase.Columns("H12FlagPerdPiena_Ire")
            Me.dcH12Flag_Ires = MyBase.Columns("H12Flag_Ires")
            ' Sys_NumArc is rebound here like any other column, but rebinding fields does not
            ' touch the composite key. The key lives in the table's Constraints and PrimaryKey,
            ' which come from InitClass or from the merged schema.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Creates every column in a fixed order, adding each to Columns, and adds the composite
        ''' key last, because a UniqueConstraint needs its three columns already in the table. The
        ''' order of Columns.Add also fixes each column's ordinal position, and therefore the order
        ''' of elements in written XML.
        ''' </summary>
        Private Sub InitClass()

            ' MappingType.Element makes the column appear as a child element in XML schema and
            ' data. Passing Nothing as the expression makes it a plain stored column, not a
            ' computed one. FLAG holds at most one character: while constraints are enforced,
            ' assigning "XY" throws ArgumentException, while "X" or an empty string is accepted.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            ' DatVar is capped at six characters and OraVar, below, at four. A six-character value
            ' is stored as given, while a seven-character one is rejected at assignment, before
            ' the row ever reaches Add_760_391Row.
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            ' FlagEdit has the same one-character cap as FLAG. MaxLength counts the characters of
            ' the string, not bytes, so a single accented letter still fits.
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            ' ChiavePadre is the first of the three key columns and takes at most four characters.
            ' Its position here does not matter for the key; the constraint at the end of this
            ' method defines the key order that FindByKey must follow.
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The PK entry is a custom marker in ExtendedProperties and has no effect on ADO.NET
            ' constraint checking. It is set on ChiavePadre and ChiaveCustom but not on
            ' Sys_NumArc, even though the unique key covers all three.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)

            ' ChiaveCustom is the second key column and takes at most three characters. For
            ' example, "A01" fits, while "A012" is rejected on assignment while constraints are
            ' enforced.
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            ' Calc_H has no default value, so a new row holds DBNull here until it is set. The
            ' 0-or-1 rule lives only in the row's Calc_H setter; the column itself accepts any
            ' Short.
            Me.dcCalc_H = New System.Data.DataColumn("Calc_H", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_H)

            ' The Tot and H amount columns are Long, with no default value, no expression and no
            ' constraint. Each one starts as DBNull in a new row and then accepts any Int64 value,
            ' negative ones included.
            Me.dcTotMin_I = New System.Data.DataColumn("TotMin_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotMin_I)

            Me.dcTotRedPart_I = New System.Data.DataColumn("TotRedPart_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRedPart_I)

            Me.dcTotPerPart_I = New System.Data.DataColumn("TotPerPart_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPerPart_I)

            Me.dcTotPerdIll_I = New System.Data.DataColumn("TotPerdIll_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPerdIll_I)

            Me.dcTotSocSemp_I = New System.Data.DataColumn("TotSocSemp_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotSocSemp_I)

            Me.dcTotRit_I = New System.Data.DataColumn("TotRit_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRit_I)

            Me.dcTotCre_I = New System.Data.DataColumn("TotCre_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCre_I)

            Me.dcTotOrd_I = New System.Data.DataColumn("TotOrd_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotOrd_I)

            Me.dcTotImpEst_I = New System.Data.DataColumn("TotImpEst_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImpEst_I)

            Me.dcTotImpEst_II = New System.Data.DataColumn("TotImpEst_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImpEst_II)

            Me.dcTotOne_I = New System.Data.DataColumn("TotOne_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotOne_I)

            Me.dcTotMin_II = New System.Data.DataColumn("TotMin_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotMin_II)

            Me.dcTotRedPart_II = New System.Data.DataColumn("TotRedPart_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRedPart_II)

            Me.dcTotPerPart_II = New System.Data.DataColumn("TotPerPart_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPerPart_II)

            Me.dcTotPerdIll_II = New System.Data.DataColumn("TotPerdIll_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPerdIll_II)

            Me.dcTotRit_II = New System.Data.DataColumn("TotRit_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRit_II)

            Me.dcTotOrd_II = New System.Data.DataColumn("TotOrd_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotOrd_II)

            Me.dcTotCre_II = New System.Data.DataColumn("TotCre_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCre_II)

            Me.dcTotOne_II = New System.Data.DataColumn("TotOne_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotOne_II)

            ' H7RedMin and the H columns that follow are independent stored values. No column in
            ' this table has an expression, so no cell is recomputed when another one changes.
            Me.dcH7RedMin = New System.Data.DataColumn("H7RedMin", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH7RedMin)

            Me.dcH7 = New System.Data.DataColumn("H7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH7)

            Me.dcH8 = New System.Data.DataColumn("H8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH8)

            Me.dcH9PerdOrd = New System.Data.DataColumn("H9PerdOrd", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH9PerdOrd)

            Me.dcH9 = New System.Data.DataColumn("H9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH9)

            Me.dcH10 = New System.Data.DataColumn("H10", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH10)

            Me.dcH11 = New System.Data.DataColumn("H11", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH11)

            Me.dcH12PerdPiena = New System.Data.DataColumn("H12PerdPiena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH12PerdPiena)

            Me.dcH12 = New System.Data.DataColumn("H12", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH12)

            Me.dcH14 = New System.Data.DataColumn("H14", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH14)

            Me.dcH15 = New System.Data.DataColumn("H15", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH15)

            Me.dcH16 = New System.Data.DataColumn("H16", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH16)

            Me.dcH17 = New System.Data.DataColumn("H17", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH17)

            Me.dcH18c1 = New System.Data.DataColumn("H18c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH18c1)

            Me.dcH18c2 = New System.Data.DataColumn("H18c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH18c2)

            Me.dcH19 = New System.Data.DataColumn("H19", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH19)

            Me.dcH20 = New System.Data.DataColumn("H20", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH20)

            Me.dcH21 = New System.Data.DataColumn("H21", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH21)

            Me.dcH22 = New System.Data.DataColumn("H22", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH22)

            Me.dcH23 = New System.Data.DataColumn("H23", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH23)

            Me.dcTotReddOrd_I = New System.Data.DataColumn("TotReddOrd_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotReddOrd_I)

            Me.dcTotReddOrd_II = New System.Data.DataColumn("TotReddOrd_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotReddOrd_II)

            ' TotReddOrd sits beside its _I and _II counterparts but is not derived from them. For
            ' example, writing 100 to TotReddOrd_I and 50 to TotReddOrd_II leaves TotReddOrd at
            ' whatever was last stored there, DBNull on a new row.
            Me.dcTotReddOrd = New System.Data.DataColumn("TotReddOrd", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotReddOrd)

            Me.dcTotPerdOrd_I = New System.Data.DataColumn("TotPerdOrd_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPerdOrd_I)

            Me.dcTotPerdOrd_II = New System.Data.DataColumn("TotPerdOrd_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPerdOrd_II)

            Me.dcTotPerdOrd = New System.Data.DataColumn("TotPerdOrd", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPerdOrd)

            Me.dcTotPerdOrdPiena_I = New System.Data.DataColumn("TotPerdOrdPiena_I", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPerdOrdPiena_I)

            Me.dcTotPerdOrdPiena_II = New System.Data.DataColumn("TotPerdOrdPiena_II", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPerdOrdPiena_II)

            Me.dcTotPerdOrdPiena = New System.Data.DataColumn("TotPerdOrdPiena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPerdOrdPiena)

            ' NumSezI and NumSezII are Short columns, with a range of -32768 to 32767. A caller
            ' holding an Integer must convert it first, and under Option Strict a CShort of 40000
            ' throws OverflowException before anything reaches the row.
            Me.dcNumSezI = New System.Data.DataColumn("NumSezI", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumSezI)

            Me.dcNumSezII = New System.Data.DataColumn("NumSezII", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumSezII)

            ' The _Ires columns are separate storage that parallels part of the plain set. Nothing
            ' in the table copies between TotMin_I and TotMin_I_Ires or any other pair, so each
            ' one must be written on its own.
            Me.dcTotMin_I_Ires = New System.Data.DataColumn("TotMin_I_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotMin_I_Ires)

            Me.dcTotRedPart_I_Ires = New System.Data.DataColumn("TotRedPart_I_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRedPart_I_Ires)

            Me.dcTotPerPart_I_Ires = New System.Data.DataColumn("TotPerPart_I_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPerPart_I_Ires)

            Me.dcTotPerdIll_I_Ires = New System.Data.DataColumn("TotPerdIll_I_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPerdIll_I_Ires)

            Me.dcTotSocSemp_I_Ires = New System.Data.DataColumn("TotSocSemp_I_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotSocSemp_I_Ires)

            Me.dcTotMin_II_Ires = New System.Data.DataColumn("TotMin_II_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotMin_II_Ires)

            Me.dcTotRedPart_II_Ires = New System.Data.DataColumn("TotRedPart_II_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRedPart_II_Ires)

            Me.dcTotPerPart_II_Ires = New System.Data.DataColumn("TotPerPart_II_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPerPart_II_Ires)

            Me.dcTotPerdIll_II_Ires = New System.Data.DataColumn("TotPerdIll_II_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPerdIll_II_Ires)

            Me.dcH7RedMin_Ires = New System.Data.DataColumn("H7RedMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH7RedMin_Ires)

            Me.dcH7_Ires = New System.Data.DataColumn("H7_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH7_Ires)

            Me.dcH8_Ires = New System.Data.DataColumn("H8_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH8_Ires)

            ' The column name ends in _Ire, not _Ires. InitVars, the Column property and the row
            ' property all use this exact spelling, and any rename has to change all of them
            ' together with the schema.
            Me.dcH9PerditeResidue_Ire = New System.Data.DataColumn("H9PerditeResidue_Ire", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH9PerditeResidue_Ire)

            Me.dcH9_Ires = New System.Data.DataColumn("H9_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH9_Ires)

            ' H10Flag, H10Flag_Ires and the later flag columns are plain Short columns. Unlike
            ' Calc_H, they have no range check at either the column or the row level, so any Short
            ' value is stored.
            Me.dcH10Flag = New System.Data.DataColumn("H10Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH10Flag)

            Me.dcH10Flag_Ires = New System.Data.DataColumn("H10Flag_Ires", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH10Flag_Ires)

            Me.dcH10_Ires = New System.Data.DataColumn("H10_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH10_Ires)

            Me.dcH11_Ires = New System.Data.DataColumn("H11_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH11_Ires)

            Me.dcH12PerdPiena_Ires = New System.Data.DataColumn("H12PerdPiena_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH12PerdPiena_Ires)

            Me.dcH12_Ires = New System.Data.DataColumn("H12_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH12_Ires)

            Me.dcH14_Ires = New System.Data.DataColumn("H14_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH14_Ires)

            Me.dcH15_Ires = New System.Data.DataColumn("H15_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH15_Ires)

            Me.dcH16_Ires = New System.Data.DataColumn("H16_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH16_Ires)

            ' BarStudiSezI and BarStudiSezII hold at most one character each, under the same rules
            ' as FLAG.
            Me.dcBarStudiSezI = New System.Data.DataColumn("BarStudiSezI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBarStudiSezI.MaxLength = 1
            Me.Columns.Add(dcBarStudiSezI)

            Me.dcBarStudiSezII = New System.Data.DataColumn("BarStudiSezII", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBarStudiSezII.MaxLength = 1
            Me.Columns.Add(dcBarStudiSezII)

            Me.dcH18c1Trust = New System.Data.DataColumn("H18c1Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH18c1Trust)

            Me.dcH23Trust = New System.Data.DataColumn("H23Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH23Trust)

            Me.dcH12FlagPerdPiena = New System.Data.DataColumn("H12FlagPerdPiena", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH12FlagPerdPiena)

            Me.dcH12Flag = New System.Data.DataColumn("H12Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH12Flag)

            ' Provenienza is a Short with no default and no check. A new row holds DBNull here
            ' until a value is assigned.
            Me.dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvenienza)

            Me.dcH12FlagPerdPiena_Ire = New System.Data.DataColumn("H12FlagPerdPiena_Ire", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH12FlagPerdPiena_Ire)

            Me.dcH12Flag_Ires = New System.Data.DataColumn("H12Flag_Ires", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH12Flag_Ires)

            ' Sys_NumArc is the third key column and takes at most three characters. The
            ' UniqueConstraint makes it non-nullable even though AllowDBNull is not set here.
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            ' Sys_Identity numbers rows from 1 upward in steps of 1, and the value is assigned
            ' when the row is created. If rows with explicit values are loaded first, the counter
            ' moves past the highest one. For example, after loading a row with Sys_Identity 10,
            ' the next New_760_391Row receives 11.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' Sys_NumDic is required but has no default. A row must get a value before
            ' Add_760_391Row; otherwise, while constraints are enforced, the add throws
            ' NoNullAllowedException.
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' This constraint is the table's only uniqueness rule. Because bridator last argument
            ' is True, it also becomes the table's PrimaryKey, which is what Rows.Find in
            ' FindByKey depends on. Setting a primary key turns off AllowDBNull on
            ' ChiavePadre, ChiaveCustom and Sys_NumArc, so a row missing any of the three
            ' cannot be added. Sys_NumDic and Sys_Identity are not part of the key, so two
            ' rows that differ only there still collide. For example, ("0001","A01","001") and
            ' ("0001","A01","002") can coexist, but adding a second ("0001","A01","001")
            ' throws ConstraintException while constraints are enforced. Under the default
            ' case-insensitive comparison, "a01" and "A01" count as the same value. The three
            ' column names here, in this order, must match the Object array built in
            ' FindByKey.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_391", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' Each Column property returns its cached field as is, so the result is Nothing until
        ''' InitClass or InitVars has set it. The row properties read columns through these
        ''' properties. Outside code can use them for filters, sorting or binding without
        ''' hard-coding column names.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return (Me.dcFLAG)
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return (Me.dcDatVar)
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return (Me.dcOraVar)
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return (Me.dcFlagEdit)
            End Get
        End Property

        ''' <summary>
        ''' This is the first of the three primary-key columns; ChiaveCustomColumn and
        ''' Sys_NumArcColumn are the other two, in that key order.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return (Me.dcChiavePadre)
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return (Me.dcChiaveCustom)
            End Get
        End Property

        Public ReadOnly Property Calc_HColumn() As System.Data.DataColumn
            Get
                Return (Me.dcCalc_H)
            End Get
        End Property

        Public ReadOnly Property TotMin_IColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotMin_I)
            End Get
        End Property

        Public ReadOnly Property TotRedPart_IColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotRedPart_I)
            End Get
        End Property

        Public ReadOnly Property TotPerPart_IColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotPerPart_I)
            End Get
        End Property

        Public ReadOnly Property TotPerdIll_IColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotPerdIll_I)
            End Get
        End Property

        Public ReadOnly Property TotSocSemp_IColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotSocSemp_I)
            End Get
        End Property

        Public ReadOnly Property TotRit_IColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotRit_I)
            End Get
        End Property

        Public ReadOnly Property TotCre_IColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotCre_I)
            End Get
        End Property

        Public ReadOnly Property TotOrd_IColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotOrd_I)
            End Get
        End Property

        Public ReadOnly Property TotImpEst_IColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotImpEst_I)
            End Get
        End Property

        Public ReadOnly Property TotImpEst_IIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotImpEst_II)
            End Get
        End Property

        Public ReadOnly Property TotOne_IColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotOne_I)
            End Get
        End Property

        Public ReadOnly Property TotMin_IIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotMin_II)
            End Get
        End Property

        Public ReadOnly Property TotRedPart_IIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotRedPart_II)
            End Get
        End Property

        Public ReadOnly Property TotPerPart_IIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotPerPart_II)
            End Get
        End Property

        Public ReadOnly Property TotPerdIll_IIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotPerdIll_II)
            End Get
        End Property

        Public ReadOnly Property TotRit_IIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotRit_II)
            End Get
        End Property

        Public ReadOnly Property TotOrd_IIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotOrd_II)
            End Get
        End Property

        Public ReadOnly Property TotCre_IIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotCre_II)
            End Get
        End Property

        Public ReadOnly Property TotOne_IIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotOne_II)
            End Get
        End Property

        Public ReadOnly Property H7RedMinColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH7RedMin)
            End Get
        End Property

        Public ReadOnly Property H7Column() As System.Data.DataColumn
            Get
                Return (Me.dcH7)
            End Get
        End Property

        Public ReadOnly Property H8Column() As System.Data.DataColumn
            Get
                Return (Me.dcH8)
            End Get
        End Property

        Public ReadOnly Property H9PerdOrdColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH9PerdOrd)
            End Get
        End Property

        Public ReadOnly Property H9Column() As System.Data.DataColumn
            Get
                Return (Me.dcH9)
            End Get
        End Property

        Public ReadOnly Property H10Column() As System.Data.DataColumn
            Get
                Return (Me.dcH10)
            End Get
        End Property

        Public ReadOnly Property H11Column() As System.Data.DataColumn
            Get
                Return (Me.dcH11)
            End Get
        End Property

        Public ReadOnly Property H12PerdPienaColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH12PerdPiena)
            End Get
        End Property

        Public ReadOnly Property H12Column() As System.Data.DataColumn
            Get
                Return (Me.dcH12)
            End Get
        End Property

        Public ReadOnly Property H14Column() As System.Data.DataColumn
            Get
                Return (Me.dcH14)
            End Get
        End Property

        Public ReadOnly Property H15Column() As System.Data.DataColumn
            Get
                Return (Me.dcH15)
            End Get
        End Property

        Public ReadOnly Property H16Column() As System.Data.DataColumn
            Get
                Return (Me.dcH16)
            End Get
        End Property

        Public ReadOnly Property H17Column() As System.Data.DataColumn
            Get
                Return (Me.dcH17)
            End Get
        End Property

        Public ReadOnly Property H18c1Column() As System.Data.DataColumn
            Get
                Return (Me.dcH18c1)
            End Get
        End Property

        Public ReadOnly Property H18c2Column() As System.Data.DataColumn
            Get
                Return (Me.dcH18c2)
            End Get
        End Property

        Public ReadOnly Property H19Column() As System.Data.DataColumn
            Get
                Return (Me.dcH19)
            End Get
        End Property

        Public ReadOnly Property H20Column() As System.Data.DataColumn
            Get
                Return (Me.dcH20)
            End Get
        End Property

        Public ReadOnly Property H21Column() As System.Data.DataColumn
            Get
                Return (Me.dcH21)
            End Get
        End Property

        Public ReadOnly Property H22Column() As System.Data.DataColumn
            Get
                Return (Me.dcH22)
            End Get
        End Property

        Public ReadOnly Property H23Column() As System.Data.DataColumn
            Get
                Return (Me.dcH23)
            End Get
        End Property

        Public ReadOnly Property TotReddOrd_IColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotReddOrd_I)
            End Get
        End Property

        Public ReadOnly Property TotReddOrd_IIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotReddOrd_II)
            End Get
        End Property

        Public ReadOnly Property TotReddOrdColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotReddOrd)
            End Get
        End Property

        Public ReadOnly Property TotPerdOrd_IColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotPerdOrd_I)
            End Get
        End Property

        Public ReadOnly Property TotPerdOrd_IIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotPerdOrd_II)
            End Get
        End Property

        Public ReadOnly Property TotPerdOrdColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotPerdOrd)
            End Get
        End Property

        Public ReadOnly Property TotPerdOrdPiena_IColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotPerdOrdPiena_I)
            End Get
        End Property

        Public ReadOnly Property TotPerdOrdPiena_IIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotPerdOrdPiena_II)
            End Get
        End Property

        Public ReadOnly Property TotPerdOrdPienaColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotPerdOrdPiena)
            End Get
        End Property

        Public ReadOnly Property NumSezIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcNumSezI)
            End Get
        End Property

        Public ReadOnly Property NumSezIIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcNumSezII)
            End Get
        End Property

        Public ReadOnly Property TotMin_I_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotMin_I_Ires)
            End Get
        End Property

        Public ReadOnly Property TotRedPart_I_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotRedPart_I_Ires)
            End Get
        End Property

        Public ReadOnly Property TotPerPart_I_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotPerPart_I_Ires)
            End Get
        End Property

        Public ReadOnly Property TotPerdIll_I_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotPerdIll_I_Ires)
            End Get
        End Property

        Public ReadOnly Property TotSocSemp_I_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotSocSemp_I_Ires)
            End Get
        End Property

        Public ReadOnly Property TotMin_II_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotMin_II_Ires)
            End Get
        End Property

        Public ReadOnly Property TotRedPart_II_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotRedPart_II_Ires)
            End Get
        End Property

        Public ReadOnly Property TotPerPart_II_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotPerPart_II_Ires)
            End Get
        End Property

        Public ReadOnly Property TotPerdIll_II_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcTotPerdIll_II_Ires)
            End Get
        End Property

        Public ReadOnly Property H7RedMin_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH7RedMin_Ires)
            End Get
        End Property

        Public ReadOnly Property H7_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH7_Ires)
            End Get
        End Property

        Public ReadOnly Property H8_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH8_Ires)
            End Get
        End Property

        Public ReadOnly Property H9PerditeResidue_IreColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH9PerditeResidue_Ire)
            End Get
        End Property

        Public ReadOnly Property H9_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH9_Ires)
            End Get
        End Property

        Public ReadOnly Property H10FlagColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH10Flag)
            End Get
        End Property

        Public ReadOnly Property H10Flag_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH10Flag_Ires)
            End Get
        End Property

        Public ReadOnly Property H10_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH10_Ires)
            End Get
        End Property

        Public ReadOnly Property H11_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH11_Ires)
            End Get
        End Property

        Public ReadOnly Property H12PerdPiena_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH12PerdPiena_Ires)
            End Get
        End Property

        Public ReadOnly Property H12_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH12_Ires)
            End Get
        End Property

        Public ReadOnly Property H14_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH14_Ires)
            End Get
        End Property

        Public ReadOnly Property H15_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH15_Ires)
            End Get
        End Property

        Public ReadOnly Property H16_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH16_Ires)
            End Get
        End Property

        Public ReadOnly Property BarStudiSezIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcBarStudiSezI)
            End Get
        End Property

        Public ReadOnly Property BarStudiSezIIColumn() As System.Data.DataColumn
            Get
                Return (Me.dcBarStudiSezII)
            End Get
        End Property

        Public ReadOnly Property H18c1TrustColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH18c1Trust)
            End Get
        End Property

        Public ReadOnly Property H23TrustColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH23Trust)
            End Get
        End Property

        Public ReadOnly Property H12FlagPerdPienaColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH12FlagPerdPiena)
            End Get
        End Property

        Public ReadOnly Property H12FlagColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH12Flag)
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return (Me.dcProvenienza)
            End Get
        End Property

        Public ReadOnly Property H12FlagPerdPiena_IreColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH12FlagPerdPiena_Ire)
            End Get
        End Property

        Public ReadOnly Property H12Flag_IresColumn() As System.Data.DataColumn
            Get
                Return (Me.dcH12Flag_Ires)
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return (Me.dcSys_NumArc)
            End Get
        End Property

        ''' <summary>
        ''' This returns the auto-increment column. Its AutoIncrementSeed and AutoIncrementStep, 1
        ''' and 1 as set in InitClass, decide the numbers handed to new rows.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return (Me.dcSys_Identity)
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return (Me.dcSys_NumDic)
            End Get
        End Property

        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1026:DefaultParametersShouldNotBeUsed")>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted. For
                ' example, with three accepted rows, deleting one still leaves Count at 3 until
                ' AcceptChanges, after which it is 2. An Added row that is deleted leaves the
                ' collection at once.
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1026:DefaultParametersShouldNotBeUsed")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_391Row
            Get
                ' The index runs from 0 to Count minus 1, and anything else throws
                ' IndexOutOfRangeException. The cast succeeds because NewRowFromBuilder makes
                ' every row of this table a _760_391Row. A returned row can be in the Deleted
                ' state, and reading its fields then throws DeletedRowInaccessibleException.
                Return CType(Me.Rows(index), _760_391Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies columns and constraints but no rows. InitVars then points the
        ''' clone's column fields at its own columns, so typed rows created on the clone do not
        ''' address the source table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_391DataTable = CType(MyBase.Clone, _760_391DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached: it is not in Rows, it is not checked against the key, and
        ''' FindByKey cannot see it until Add_760_391Row is called. Bridator columns start as DBNull,
        ''' except Sys_Identity, which receives the next counter value at this call. A row
        ''' created and then discarded still uses up a number. For example, on a fresh table,
        ''' creating three rows and adding only the third leaves that row with Sys_Identity 3.
        ''' </summary>
        Public Function New_760_391Row() As _760_391Row
            Return CType(Me.NewRow, _760_391Row)
        End Function

        Public Sub Remove_760_391Row(ByVal row As _760_391Row)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, as row.Delete would, so no Deleted row stays behind for a later update
            ' step. Passing a row that is not in this table throws ArgumentException.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_391Row(ByVal row As _760_391Row)
            ' Rows.Add checks the row against the key, the non-null columns and the other
            ' constraints in force, and attaches it. It throws ConstraintException on a duplicate
            ' key triple, and ArgumentException if the row is already in a table or was created by
            ' another table.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the live Rows collection, so adding or removing rows inside a For Each
            ' over this table throws InvalidOperationException. Deleted but unaccepted rows are
            ' included, just as they are in Count.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Overloads Function NewRowFromBuilder(ByVal builder As  _
                    DataRowBuilder) As DataRow
            ' This override is what makes NewRow, Merge and the data loaders create _760_391Row
            ' instances. Item, FindByKey and New_760_391Row all cast to _760_391Row and rely on
            ' it.
            Return New _760_391Row(builder)
        End Function

        Protected Overrides Overloads Function GetRowType() As System.Type
            ' Reports the row class to ADO.NET, which uses it when it builds arrays of rows for
            ' this table, for example in Select results.
            Return GetType(_760_391Row)
        End Function

        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1026:DefaultParametersShouldNotBeUsed")>
        Public Overloads Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_391Row
            ' The Object array must list the key values in constraint order: ChiavePadre,
            ' ChiaveCustom, Sys_NumArc. Find returns Nothing when no current row matches, and
            ' deleted rows are not found. It uses the same case-insensitive comparison as the key,
            ' so ("0001","a01","001") finds a row stored as ("0001","A01","001"). A table with no
            ' primary key makes Find throw MissingPrimaryKeyException.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_391Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row whose properties each read or write one column. Getters hand the current cell
    ''' value and the column name to a base helper; setters hand over the current value, the new
    ''' value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _760_391Row
        Inherits DataRowBase

        ''' <summary>
        ''' Holds the owning table, not its columns. The row reads each column through the table's
        ''' Column properties on every access, so an InitVars on the table is seen by rows that
        ''' already exist.
        ''' </summary>
        Private dt760_391 As _760_391DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The cast holds because this constructor is reached through NewRowFromBuilder of
            ' _760_391DataTable, whose rows belong to that typed table.
            Me.dt760_391 = CType(Me.Table, _760_391DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                ' The column property is evaluated twice: once through the row indexer for the
                ' value and once for its name. Reading a field on a Deleted row throws
                ' DeletedRowInaccessibleException from the indexer before the helper runs.
                Return Me.GetFieldString(Me(dt760_391.FLAGColumn), dt760_391.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The first argument is the row's current cell value, read through the indexer
                ' before the write, not the column object. The one-character cap on FLAG applies
                ' to whatever string reaches the column.
                Me.SetField(Me(dt760_391.FLAGColumn), Value, dt760_391.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                ' Returns the stored DatVar string, at most six characters long, by way of
                ' GetFieldString. A longer value cannot be present, because the column rejects it
                ' on assignment.
                Return Me.GetFieldString(Me(dt760_391.DatVarColumn), dt760_391.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_391.DatVarColumn), Value, dt760_391.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_391.OraVarColumn), dt760_391.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_391.OraVarColumn), Value, dt760_391.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_391.FlagEditColumn), dt760_391.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_391.FlagEditColumn), Value, dt760_391.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' On a row already in the table, changing a key part is checked against the key as soon as
        ''' the value is written. For example, if row A holds ("0001","A01","001") and row B holds
        ''' ("0002","A01","001"), setting B's ChiavePadre to "0001" throws ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(dt760_391.ChiavePadreColumn), dt760_391.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_391.ChiavePadreColumn), Value, dt760_391.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Key comparison ignores case. Setting ChiaveCustom to "a01" on a row whose other key
        ''' parts match an existing "A01" row collides just as "A01" would.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_391.ChiaveCustomColumn), dt760_391.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_391.ChiaveCustomColumn), Value, dt760_391.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_H() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_391.Calc_HColumn), dt760_391.Calc_HColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The allowed list is checked as a substring of "0|1", which for a Short
                ' accepts exactly 0 and 1. No other number's text appears inside that string.
                ' A rejected value, for example 2, shows a message box and returns without
                ' writing, so the row keeps bridator previous Calc_H and the caller gets no
                ' exception or return value to detect the rejection. Only this setter checks
                ' the value; data loaded by Merge, deserialization or direct column access is
                ' not filtered.
                If Not "0|1".Contains(Value.ToString) Then
                    ' MsgBox is modal and returns only after the message is dismissed, so code
                    ' that sets Calc_H waits here on each rejected value. The text names the
                    ' rejected value and the column.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_H della tabella 760_391", Value.ToString))
                    Return
                Else
                    Me.SetField(Me(dt760_391.Calc_HColumn), Value, dt760_391.Calc_HColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Every Long column has two properties with the same name. The parameterless one reads and
        ''' writes, passing False as the third argument of GetFieldlong, while the one with
        ''' bolNegative, below, only reads. Visual Basic picks by argument count: row.TotMin_I goes
        ''' here and row.TotMin_I(True) goes to the overload.
        ''' </summary>
        Public Property TotMin_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotMin_IColumn), dt760_391.TotMin_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotMin_IColumn), Value, dt760_391.TotMin_IColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only twin of TotMin_I that forwards the caller's bolNegative flag to GetFieldlong
        ''' unchanged. Calling it with False gives the same call as the parameterless getter.
        ''' </summary>
        Public ReadOnly Property TotMin_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotMin_IColumn), dt760_391.TotMin_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRedPart_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotRedPart_IColumn), dt760_391.TotRedPart_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotRedPart_IColumn), Value, dt760_391.TotRedPart_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRedPart_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotRedPart_IColumn), dt760_391.TotRedPart_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerPart_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerPart_IColumn), dt760_391.TotPerPart_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotPerPart_IColumn), Value, dt760_391.TotPerPart_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerPart_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerPart_IColumn), dt760_391.TotPerPart_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdIll_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdIll_IColumn), dt760_391.TotPerdIll_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotPerdIll_IColumn), Value, dt760_391.TotPerdIll_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdIll_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdIll_IColumn), dt760_391.TotPerdIll_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotSocSemp_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotSocSemp_IColumn), dt760_391.TotSocSemp_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotSocSemp_IColumn), Value, dt760_391.TotSocSemp_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotSocSemp_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotSocSemp_IColumn), dt760_391.TotSocSemp_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Assigning Nothing to a Long property passes 0, because Nothing converts to the type's
        ''' default value. The typed setters therefore cannot put DBNull back into a column; that
        ''' needs the column indexer with DBNull.Value.
        ''' </summary>
        Public Property TotRit_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotRit_IColumn), dt760_391.TotRit_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotRit_IColumn), Value, dt760_391.TotRit_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRit_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotRit_IColumn), dt760_391.TotRit_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCre_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotCre_IColumn), dt760_391.TotCre_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotCre_IColumn), Value, dt760_391.TotCre_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCre_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotCre_IColumn), dt760_391.TotCre_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotOrd_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotOrd_IColumn), dt760_391.TotOrd_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotOrd_IColumn), Value, dt760_391.TotOrd_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotOrd_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotOrd_IColumn), dt760_391.TotOrd_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotImpEst_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotImpEst_IColumn), dt760_391.TotImpEst_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotImpEst_IColumn), Value, dt760_391.TotImpEst_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpEst_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotImpEst_IColumn), dt760_391.TotImpEst_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotImpEst_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotImpEst_IIColumn), dt760_391.TotImpEst_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotImpEst_IIColumn), Value, dt760_391.TotImpEst_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpEst_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotImpEst_IIColumn), dt760_391.TotImpEst_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotOne_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotOne_IColumn), dt760_391.TotOne_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotOne_IColumn), Value, dt760_391.TotOne_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotOne_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotOne_IColumn), dt760_391.TotOne_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _II properties are stored apart from their _I counterparts. For example, writing 200
        ''' to TotMin_II leaves TotMin_I as it was.
        ''' </summary>
        Public Property TotMin_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotMin_IIColumn), dt760_391.TotMin_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotMin_IIColumn), Value, dt760_391.TotMin_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotMin_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotMin_IIColumn), dt760_391.TotMin_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRedPart_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotRedPart_IIColumn), dt760_391.TotRedPart_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotRedPart_IIColumn), Value, dt760_391.TotRedPart_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRedPart_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotRedPart_IIColumn), dt760_391.TotRedPart_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerPart_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerPart_IIColumn), dt760_391.TotPerPart_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotPerPart_IIColumn), Value, dt760_391.TotPerPart_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerPart_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerPart_IIColumn), dt760_391.TotPerPart_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdIll_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdIll_IIColumn), dt760_391.TotPerdIll_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotPerdIll_IIColumn), Value, dt760_391.TotPerdIll_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdIll_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdIll_IIColumn), dt760_391.TotPerdIll_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRit_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotRit_IIColumn), dt760_391.TotRit_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotRit_IIColumn), Value, dt760_391.TotRit_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRit_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotRit_IIColumn), dt760_391.TotRit_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotOrd_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotOrd_IIColumn), dt760_391.TotOrd_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotOrd_IIColumn), Value, dt760_391.TotOrd_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotOrd_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotOrd_IIColumn), dt760_391.TotOrd_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCre_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotCre_IIColumn), dt760_391.TotCre_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotCre_IIColumn), Value, dt760_391.TotCre_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCre_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotCre_IIColumn), dt760_391.TotCre_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotOne_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotOne_IIColumn), dt760_391.TotOne_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotOne_IIColumn), Value, dt760_391.TotOne_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotOne_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotOne_IIColumn), dt760_391.TotOne_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the other H properties, H7RedMin writes the raw Long through SetField and reads it
        ''' back through GetFieldlong, with no link to H7 or H7_Ires.
        ''' </summary>
        Public Property H7RedMin() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H7RedMinColumn), dt760_391.H7RedMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H7RedMinColumn), Value, dt760_391.H7RedMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H7RedMin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H7RedMinColumn), dt760_391.H7RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H7() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H7Column), dt760_391.H7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H7Column), Value, dt760_391.H7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H7Column), dt760_391.H7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H8() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H8Column), dt760_391.H8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H8Column), Value, dt760_391.H8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H8Column), dt760_391.H8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H9PerdOrd() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H9PerdOrdColumn), dt760_391.H9PerdOrdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H9PerdOrdColumn), Value, dt760_391.H9PerdOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H9PerdOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H9PerdOrdColumn), dt760_391.H9PerdOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H9() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H9Column), dt760_391.H9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H9Column), Value, dt760_391.H9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H9Column), dt760_391.H9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H10() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H10Column), dt760_391.H10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H10Column), Value, dt760_391.H10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H10Column), dt760_391.H10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H11() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H11Column), dt760_391.H11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H11Column), Value, dt760_391.H11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H11Column), dt760_391.H11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H12PerdPiena() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H12PerdPienaColumn), dt760_391.H12PerdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H12PerdPienaColumn), Value, dt760_391.H12PerdPienaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H12PerdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H12PerdPienaColumn), dt760_391.H12PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H12() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H12Column), dt760_391.H12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H12Column), Value, dt760_391.H12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H12Column), dt760_391.H12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H14() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H14Column), dt760_391.H14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H14Column), Value, dt760_391.H14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H14Column), dt760_391.H14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H15() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H15Column), dt760_391.H15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H15Column), Value, dt760_391.H15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H15Column), dt760_391.H15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H16() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H16Column), dt760_391.H16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H16Column), Value, dt760_391.H16Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H16(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H16Column), dt760_391.H16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H17() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H17Column), dt760_391.H17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H17Column), Value, dt760_391.H17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H17Column), dt760_391.H17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H18c1 and H18c2 are separate columns. Writing one does not touch the other or
        ''' H18c1Trust.
        ''' </summary>
        Public Property H18c1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H18c1Column), dt760_391.H18c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H18c1Column), Value, dt760_391.H18c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H18c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H18c1Column), dt760_391.H18c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H18c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H18c2Column), dt760_391.H18c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H18c2Column), Value, dt760_391.H18c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H18c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H18c2Column), dt760_391.H18c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H19() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H19Column), dt760_391.H19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H19Column), Value, dt760_391.H19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H19Column), dt760_391.H19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H20() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H20Column), dt760_391.H20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H20Column), Value, dt760_391.H20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H20Column), dt760_391.H20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H21() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H21Column), dt760_391.H21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H21Column), Value, dt760_391.H21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H21Column), dt760_391.H21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H22() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H22Column), dt760_391.H22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H22Column), Value, dt760_391.H22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H22Column), dt760_391.H22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H23() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H23Column), dt760_391.H23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H23Column), Value, dt760_391.H23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H23Column), dt760_391.H23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotReddOrd_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotReddOrd_IColumn), dt760_391.TotReddOrd_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotReddOrd_IColumn), Value, dt760_391.TotReddOrd_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddOrd_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotReddOrd_IColumn), dt760_391.TotReddOrd_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotReddOrd_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotReddOrd_IIColumn), dt760_391.TotReddOrd_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotReddOrd_IIColumn), Value, dt760_391.TotReddOrd_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddOrd_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotReddOrd_IIColumn), dt760_391.TotReddOrd_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotReddOrd is not computed from TotReddOrd_I and TotReddOrd_II, so callers that keep it
        ''' equal to their sum must write it themselves after changing either part.
        ''' </summary>
        Public Property TotReddOrd() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotReddOrdColumn), dt760_391.TotReddOrdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotReddOrdColumn), Value, dt760_391.TotReddOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotReddOrdColumn), dt760_391.TotReddOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdOrd_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdOrd_IColumn), dt760_391.TotPerdOrd_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotPerdOrd_IColumn), Value, dt760_391.TotPerdOrd_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdOrd_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdOrd_IColumn), dt760_391.TotPerdOrd_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdOrd_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdOrd_IIColumn), dt760_391.TotPerdOrd_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotPerdOrd_IIColumn), Value, dt760_391.TotPerdOrd_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdOrd_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdOrd_IIColumn), dt760_391.TotPerdOrd_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotPerdOrd follows the same pattern as TotReddOrd: a stored value that changes only when
        ''' it is written here or through its column.
        ''' </summary>
        Public Property TotPerdOrd() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdOrdColumn), dt760_391.TotPerdOrdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotPerdOrdColumn), Value, dt760_391.TotPerdOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdOrdColumn), dt760_391.TotPerdOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdOrdPiena_I() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdOrdPiena_IColumn), dt760_391.TotPerdOrdPiena_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotPerdOrdPiena_IColumn), Value, dt760_391.TotPerdOrdPiena_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdOrdPiena_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdOrdPiena_IColumn), dt760_391.TotPerdOrdPiena_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdOrdPiena_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdOrdPiena_IIColumn), dt760_391.TotPerdOrdPiena_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotPerdOrdPiena_IIColumn), Value, dt760_391.TotPerdOrdPiena_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdOrdPiena_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdOrdPiena_IIColumn), dt760_391.TotPerdOrdPiena_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotPerdOrdPiena is a stored value that is not computed from the _I and _II properties
        ''' above. For example, writing 70 to TotPerdOrdPiena_I and 30 to TotPerdOrdPiena_II leaves
        ''' TotPerdOrdPiena unchanged.
        ''' </summary>
        Public Property TotPerdOrdPiena() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdOrdPienaColumn), dt760_391.TotPerdOrdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotPerdOrdPienaColumn), Value, dt760_391.TotPerdOrdPienaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdOrdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdOrdPienaColumn), dt760_391.TotPerdOrdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short properties have no bolNegative overload and read through GetFieldShort instead of
        ''' GetFieldlong. Their setters take a Short, so wider values must be converted by the
        ''' caller before assignment.
        ''' </summary>
        Public Property NumSezI() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_391.NumSezIColumn), dt760_391.NumSezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_391.NumSezIColumn), Value, dt760_391.NumSezIColumn.ColumnName)
            End Set
        End Property

        Public Property NumSezII() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_391.NumSezIIColumn), dt760_391.NumSezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_391.NumSezIIColumn), Value, dt760_391.NumSezIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The _Ires properties mirror the plain ones in form, each Long with a bolNegative twin,
        ''' but they address their own columns. Writing TotMin_I_Ires changes nothing in TotMin_I.
        ''' </summary>
        Public Property TotMin_I_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotMin_I_IresColumn), dt760_391.TotMin_I_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotMin_I_IresColumn), Value, dt760_391.TotMin_I_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotMin_I_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotMin_I_IresColumn), dt760_391.TotMin_I_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRedPart_I_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotRedPart_I_IresColumn), dt760_391.TotRedPart_I_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotRedPart_I_IresColumn), Value, dt760_391.TotRedPart_I_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRedPart_I_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotRedPart_I_IresColumn), dt760_391.TotRedPart_I_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerPart_I_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerPart_I_IresColumn), dt760_391.TotPerPart_I_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotPerPart_I_IresColumn), Value, dt760_391.TotPerPart_I_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerPart_I_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerPart_I_IresColumn), dt760_391.TotPerPart_I_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdIll_I_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdIll_I_IresColumn), dt760_391.TotPerdIll_I_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotPerdIll_I_IresColumn), Value, dt760_391.TotPerdIll_I_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdIll_I_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdIll_I_IresColumn), dt760_391.TotPerdIll_I_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotSocSemp_I_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotSocSemp_I_IresColumn), dt760_391.TotSocSemp_I_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotSocSemp_I_IresColumn), Value, dt760_391.TotSocSemp_I_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotSocSemp_I_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotSocSemp_I_IresColumn), dt760_391.TotSocSemp_I_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotMin_II_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotMin_II_IresColumn), dt760_391.TotMin_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotMin_II_IresColumn), Value, dt760_391.TotMin_II_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotMin_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotMin_II_IresColumn), dt760_391.TotMin_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRedPart_II_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotRedPart_II_IresColumn), dt760_391.TotRedPart_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotRedPart_II_IresColumn), Value, dt760_391.TotRedPart_II_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRedPart_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotRedPart_II_IresColumn), dt760_391.TotRedPart_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerPart_II_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerPart_II_IresColumn), dt760_391.TotPerPart_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotPerPart_II_IresColumn), Value, dt760_391.TotPerPart_II_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerPart_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerPart_II_IresColumn), dt760_391.TotPerPart_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdIll_II_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdIll_II_IresColumn), dt760_391.TotPerdIll_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.TotPerdIll_II_IresColumn), Value, dt760_391.TotPerdIll_II_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdIll_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.TotPerdIll_II_IresColumn), dt760_391.TotPerdIll_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H7RedMin_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H7RedMin_IresColumn), dt760_391.H7RedMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H7RedMin_IresColumn), Value, dt760_391.H7RedMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H7RedMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H7RedMin_IresColumn), dt760_391.H7RedMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H7_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H7_IresColumn), dt760_391.H7_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H7_IresColumn), Value, dt760_391.H7_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H7_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H7_IresColumn), dt760_391.H7_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H8_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H8_IresColumn), dt760_391.H8_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H8_IresColumn), Value, dt760_391.H8_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H8_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H8_IresColumn), dt760_391.H8_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property name, the Column property and the column name all end in _Ire. Code that
        ''' expects the _Ires spelling of its neighbours will not find this property.
        ''' </summary>
        Public Property H9PerditeResidue_Ire() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H9PerditeResidue_IreColumn), dt760_391.H9PerditeResidue_IreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H9PerditeResidue_IreColumn), Value, dt760_391.H9PerditeResidue_IreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H9PerditeResidue_Ire(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H9PerditeResidue_IreColumn), dt760_391.H9PerditeResidue_IreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H9_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H9_IresColumn), dt760_391.H9_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H9_IresColumn), Value, dt760_391.H9_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H9_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H9_IresColumn), dt760_391.H9_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H10Flag reads and writes any Short without the 0-or-1 check that Calc_H applies in its
        ''' setter.
        ''' </summary>
        Public Property H10Flag() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_391.H10FlagColumn), dt760_391.H10FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_391.H10FlagColumn), Value, dt760_391.H10FlagColumn.ColumnName)
            End Set
        End Property

        Public Property H10Flag_Ires() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_391.H10Flag_IresColumn), dt760_391.H10Flag_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_391.H10Flag_IresColumn), Value, dt760_391.H10Flag_IresColumn.ColumnName)
            End Set
        End Property

        Public Property H10_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H10_IresColumn), dt760_391.H10_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H10_IresColumn), Value, dt760_391.H10_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H10_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H10_IresColumn), dt760_391.H10_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H11_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H11_IresColumn), dt760_391.H11_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H11_IresColumn), Value, dt760_391.H11_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H11_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H11_IresColumn), dt760_391.H11_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H12PerdPiena_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H12PerdPiena_IresColumn), dt760_391.H12PerdPiena_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H12PerdPiena_IresColumn), Value, dt760_391.H12PerdPiena_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H12PerdPiena_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H12PerdPiena_IresColumn), dt760_391.H12PerdPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H12_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H12_IresColumn), dt760_391.H12_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H12_IresColumn), Value, dt760_391.H12_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H12_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H12_IresColumn), dt760_391.H12_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H14_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H14_IresColumn), dt760_391.H14_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H14_IresColumn), Value, dt760_391.H14_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H14_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H14_IresColumn), dt760_391.H14_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H15_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H15_IresColumn), dt760_391.H15_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H15_IresColumn), Value, dt760_391.H15_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H15_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H15_IresColumn), dt760_391.H15_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H16_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H16_IresColumn), dt760_391.H16_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H16_IresColumn), Value, dt760_391.H16_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H16_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H16_IresColumn), dt760_391.H16_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BarStudiSezI accepts at most one character through this setter; a longer string is
        ''' rejected by the column while constraints are enforced.
        ''' </summary>
        Public Property BarStudiSezI() As String
            Get
                Return Me.GetFieldString(Me(dt760_391.BarStudiSezIColumn), dt760_391.BarStudiSezIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_391.BarStudiSezIColumn), Value, dt760_391.BarStudiSezIColumn.ColumnName)
            End Set
        End Property

        Public Property BarStudiSezII() As String
            Get
                Return Me.GetFieldString(Me(dt760_391.BarStudiSezIIColumn), dt760_391.BarStudiSezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_391.BarStudiSezIIColumn), Value, dt760_391.BarStudiSezIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' H18c1Trust is a separate Long column with its own bolNegative twin. It is not tied to
        ''' H18c1 by any expression or code here.
        ''' </summary>
        Public Property H18c1Trust() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H18c1TrustColumn), dt760_391.H18c1TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H18c1TrustColumn), Value, dt760_391.H18c1TrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H18c1Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H18c1TrustColumn), dt760_391.H18c1TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H23Trust() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H23TrustColumn), dt760_391.H23TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_391.H23TrustColumn), Value, dt760_391.H23TrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H23Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_391.H23TrustColumn), dt760_391.H23TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H12FlagPerdPiena() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_391.H12FlagPerdPienaColumn), dt760_391.H12FlagPerdPienaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_391.H12FlagPerdPienaColumn), Value, dt760_391.H12FlagPerdPienaColumn.ColumnName)
            End Set
        End Property

        Public Property H12Flag() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_391.H12FlagColumn), dt760_391.H12FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_391.H12FlagColumn), Value, dt760_391.H12FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Provenienza reads and writes a Short with no range check. A new row returns whatever
        ''' GetFieldShort gives for DBNull until a value is set.
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_391.ProvenienzaColumn), dt760_391.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_391.ProvenienzaColumn), Value, dt760_391.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property H12FlagPerdPiena_Ire() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_391.H12FlagPerdPiena_IreColumn), dt760_391.H12FlagPerdPiena_IreColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_391.H12FlagPerdPiena_IreColumn), Value, dt760_391.H12FlagPerdPiena_IreColumn.ColumnName)
            End Set
        End Property

        Public Property H12Flag_Ires() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_391.H12Flag_IresColumn), dt760_391.H12Flag_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_391.H12Flag_IresColumn), Value, dt760_391.H12Flag_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third key part and is limited to three characters. On a row in the
        ''' table, changing it is checked against the key at once, exactly like ChiavePadre and
        ''' ChiaveCustom.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_391.Sys_NumArcColumn), dt760_391.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_391.Sys_NumArcColumn), Value, dt760_391.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing Sys_Identity overrides the auto-assigned number. The column is in no unique
        ''' constraint, so two rows can be given the same value, for example 5 and 5, without error,
        ''' and writing a value above the counter moves the counter past it.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_391.Sys_IdentityColumn), dt760_391.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_391.Sys_IdentityColumn), Value, dt760_391.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic has to be set on every new row before it is added, since the column is
        ''' non-nullable and has no default. Any Integer value is accepted, and it is not part of
        ''' the key.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_391.Sys_NumDicColumn), dt760_391.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_391.Sys_NumDicColumn), Value, dt760_391.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
