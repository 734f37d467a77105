' Defines a typed DataSet of seven tables in which IVA_001 is the parent of the other six, each
' child joined by its ChiavePadre and Sys_NumArc columns to the parent's KeyDic and Sys_NumArc,
' with cascading deletes and updates. A new instance builds the tables, foreign keys and relations
' in InitClass. A deserialized instance instead rebuilds typed tables from the serialized
' XmlSchema string, merges that schema into them, and then calls InitVars to rebind the private
' fields by name. InitVars has to run whenever the Tables or Relations collections hold objects
' other than those the fields point to, which is why Clone calls it. The nested IVA_001 table
' class holds the column fields and the fixed values both of its constructors give to
' DataTableBase.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    ''' <summary>
    ''' Typed handles to the seven tables in Me.Tables. They are a second copy of what the
    ''' collection holds, so they stay correct only while InitVars or InitClass has set them from
    ''' the current collection; the public properties below return these fields, not a lookup.
    ''' </summary>
    Private dtIVA_001 As _IVA_001DataTable
    Private dtIVA_011 As _IVA_011DataTable
    Private dtIVA_016 As _IVA_016DataTable
    Private dtIVA_017 As _IVA_017DataTable
    Private dtIVA_019 As _IVA_019DataTable
    Private dtIVA_055 As _IVA_055DataTable
    Private dtIVA_088 As _IVA_088DataTable
    ''' <summary>
    ''' One relation handle per child table, each with IVA_001 as parent. InitVars looks them up by
    ''' the same names used when InitClass creates them, so renaming a relation means changing both
    ''' places.
    ''' </summary>
    Private drlIVA_001IVA_011 As System.Data.DataRelation
    Private drlIVA_001IVA_016 As System.Data.DataRelation
    Private drlIVA_001IVA_017 As System.Data.DataRelation
    Private drlIVA_001IVA_019 As System.Data.DataRelation
    Private drlIVA_001IVA_055 As System.Data.DataRelation
    Private drlIVA_001IVA_088 As System.Data.DataRelation


    ''' <summary>
    ''' Builds the full empty schema: seven tables, six foreign keys and six relations, with
    ''' constraints enforced.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Serialization constructor. Row data is read only at the end, after the schema has been
    ''' rebuilt, so the columns exist before any values are loaded into them.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        ' SerializationInfo.GetValue throws if no XmlSchema entry was written, so this constructor
        ' needs a stream produced by a DataSet that stores its schema under that name.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not strSchema Is Nothing Then
            ' A scratch DataSet used only to parse the schema; its tables are not kept, only their
            ' names and the schema merged from it.
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("IVA_001") Is Nothing) Then
                ' The typed table takes only the name from the schema table. Bridator columns arrive
                ' with the Merge below.
                Me.Tables.Add(New _IVA_001DataTable(ds.Tables("IVA_001")))
            End If
            ' Each typed table is added before the Merge below. If Merge added the table first,
            ' Me.Tables would hold a plain DataTable under this name and the CType in InitVars
            ' would throw InvalidCastException.
            If Not (ds.Tables("IVA_011") Is Nothing) Then
                Me.Tables.Add(New _IVA_011DataTable(ds.Tables("IVA_011")))
            End If
            If Not (ds.Tables("IVA_016") Is Nothing) Then
                Me.Tables.Add(New _IVA_016DataTable(ds.Tables("IVA_016")))
            End If
            If Not (ds.Tables("IVA_017") Is Nothing) Then
                Me.Tables.Add(New _IVA_017DataTable(ds.Tables("IVA_017")))
            End If
            If Not (ds.Tables("IVA_019") Is Nothing) Then
                Me.Tables.Add(New _IVA_019DataTable(ds.Tables("IVA_019")))
            End If
            If Not (ds.Tables("IVA_055") Is Nothing) Then
                Me.Tables.Add(New _IVA_055DataTable(ds.Tables("IVA_055")))
            End If
            If Not (ds.Tables("IVA_088") Is Nothing) Then
                Me.Tables.Add(New _IVA_088DataTable(ds.Tables("IVA_088")))
            End If
            ' Name and constraint setting come from the serialized schema rather than from the
            ' values InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False with MissingSchemaAction.Add copies into the typed tables
            ' every schema element they lack, including tables found in the schema that are not
            ' among the seven typed ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after Merge so the fields are bound to the tables now in the collection;
            ' relations absent from the merged schema leave their fields Nothing.
            Me.InitVars()
        Else
            ' With no schema string the instance is built exactly as a new one would be, then
            ' filled by GetSerializationData.
            Me.InitClass()
        End If
        ' Called in both branches and last, so the tables and columns it fills already exist.
        Me.GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Rebinds the typed fields by name to the tables and relations currently in the collections. A
    ''' table or relation missing under that name leaves bridator field Nothing instead of raising an
    ''' error.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables(name) returns Nothing for a missing name, so a missing table leaves the field
        ' Nothing. A table present under this name but not of the typed class makes CType throw.
        Me.dtIVA_001 = CType(Me.Tables("IVA_001"), _IVA_001DataTable)
        ' The check lets the dataset work when a serialized schema lacked this table; the matching
        ' property then returns Nothing.
        If Not Me.dtIVA_001 Is Nothing Then
            Me.dtIVA_001.InitVars()
        End If
        Me.dtIVA_011 = CType(Me.Tables("IVA_011"), _IVA_011DataTable)
        If Not Me.dtIVA_011 Is Nothing Then
            Me.dtIVA_011.InitVars()
        End If
        Me.dtIVA_016 = CType(Me.Tables("IVA_016"), _IVA_016DataTable)
        If Not Me.dtIVA_016 Is Nothing Then
            Me.dtIVA_016.InitVars()
        End If
        Me.dtIVA_017 = CType(Me.Tables("IVA_017"), _IVA_017DataTable)
        If Not Me.dtIVA_017 Is Nothing Then
            Me.dtIVA_017.InitVars()
        End If
        Me.dtIVA_019 = CType(Me.Tables("IVA_019"), _IVA_019DataTable)
        If Not Me.dtIVA_019 Is Nothing Then
            Me.dtIVA_019.InitVars()
        End If
        Me.dtIVA_055 = CType(Me.Tables("IVA_055"), _IVA_055DataTable)
        If Not Me.dtIVA_055 Is Nothing Then
            Me.dtIVA_055.InitVars()
        End If
        Me.dtIVA_088 = CType(Me.Tables("IVA_088"), _IVA_088DataTable)
        If Not Me.dtIVA_088 Is Nothing Then
            Me.dtIVA_088.InitVars()
        End If
        ' Relation lookups are by name only; they do not check that the relation still joins
        ' KeyDic and Sys_NumArc to ChiavePadre and Sys_NumArc.
        Me.drlIVA_001IVA_011 = Me.Relations("IVA_001IVA_011")
        Me.drlIVA_001IVA_016 = Me.Relations("IVA_001IVA_016")
        Me.drlIVA_001IVA_017 = Me.Relations("IVA_001IVA_017")
        Me.drlIVA_001IVA_019 = Me.Relations("IVA_001IVA_019")
        Me.drlIVA_001IVA_055 = Me.Relations("IVA_001IVA_055")
        Me.drlIVA_001IVA_088 = Me.Relations("IVA_001IVA_088")
    End Sub

    ''' <summary>
    ''' Called only when no schema is being restored: from the public constructor and from the
    ''' serialization constructor when no schema string is present. It must not run on a dataset
    ''' that already holds these tables, since adding a second table or relation with the same name
    ''' throws.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsTraIva_Dichiarazione"
        ' With constraints enforced, adding or changing a child row whose ChiavePadre and
        ' Sys_NumArc pair has no matching parent raises at once. A child row with a null in either
        ' link column is not checked. Loads that add children before parents need
        ' EnforceConstraints set False until the parents are in.
        Me.EnforceConstraints = True
        ' Tables are added before any constraint, because each ForeignKeyConstraint refers to
        ' columns of two tables and those tables must already be in this DataSet when it is added.
        Me.dtIVA_001 = New _IVA_001DataTable()
        Me.Tables.Add(Me.dtIVA_001)
        Me.dtIVA_011 = New _IVA_011DataTable()
        Me.Tables.Add(Me.dtIVA_011)
        Me.dtIVA_016 = New _IVA_016DataTable()
        Me.Tables.Add(Me.dtIVA_016)
        Me.dtIVA_017 = New _IVA_017DataTable()
        Me.Tables.Add(Me.dtIVA_017)
        Me.dtIVA_019 = New _IVA_019DataTable()
        Me.Tables.Add(Me.dtIVA_019)
        Me.dtIVA_055 = New _IVA_055DataTable()
        Me.Tables.Add(Me.dtIVA_055)
        Me.dtIVA_088 = New _IVA_088DataTable()
        Me.Tables.Add(Me.dtIVA_088)
        ' One variable reused for all six foreign keys. Each is added to its child table's
        ' Constraints before its rules are set, and the rules still apply because the object in
        ' the collection is the same one.
        Dim fkc As System.Data.ForeignKeyConstraint

        ' A section row belongs to a return only when bridator ChiavePadre and bridator Sys_NumArc both
        ' equal the return's KeyDic and Sys_NumArc. The archive number is part of the link, so a
        ' section row cannot point to a return with another archive number.
        fkc = New System.Data.ForeignKeyConstraint _
                                             ("IVA_001IVA_011", New System.Data.DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, _
                                              New System.Data.DataColumn() {_IVA_011.ChiavePadreColumn, _IVA_011.Sys_NumArcColumn})
        ' The constraint is added before the relation of the same name. When the relation is
        ' added, it finds this foreign key on the same columns and keeps bridator cascade rules. Adding
        ' the constraint also puts a unique constraint on the return's KeyDic and Sys_NumArc pair,
        ' so no two returns may share that pair.
        Me.dtIVA_011.Constraints.Add(fkc)
        ' With AcceptRejectRule None, AcceptChanges or RejectChanges on a return row does not
        ' reach bridator section rows. Each table's pending changes must be accepted or rejected on
        ' their own.
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        ' Deleting a return deletes bridator rows in this section. Changing the return's KeyDic or
        ' Sys_NumArc rewrites the section's ChiavePadre and Sys_NumArc to match.
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        ' The relation has the same name as the foreign key and the same column pairs. For
        ' example, a parent row with KeyDic 10 and Sys_NumArc 2 gets, through GetChildRows on this
        ' relation, every IVA_011 row with ChiavePadre 10 and Sys_NumArc 2.
        Me.drlIVA_001IVA_011 = New System.Data.DataRelation("IVA_001IVA_011", New System.Data.DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, New System.Data.DataColumn() {_IVA_011.ChiavePadreColumn, _IVA_011.Sys_NumArcColumn})
        Me.Relations.Add(Me.drlIVA_001IVA_011)
        ' The five remaining child tables repeat the IVA_011 pattern: a foreign key with cascade
        ' rules and AcceptRejectRule None, then a relation of the same name over the same column
        ' pairs.
        fkc = New System.Data.ForeignKeyConstraint _
                                             ("IVA_001IVA_016", New System.Data.DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, _
                                              New System.Data.DataColumn() {_IVA_016.ChiavePadreColumn, _IVA_016.Sys_NumArcColumn})
        ' Every child foreign key targets the same parent pair, so the unique constraint on
        ' IVA_001 KeyDic and Sys_NumArc serves all six links.
        Me.dtIVA_016.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.drlIVA_001IVA_016 = New System.Data.DataRelation("IVA_001IVA_016", New System.Data.DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, New System.Data.DataColumn() {_IVA_016.ChiavePadreColumn, _IVA_016.Sys_NumArcColumn})
        Me.Relations.Add(Me.drlIVA_001IVA_016)
        fkc = New System.Data.ForeignKeyConstraint _
                                             ("IVA_001IVA_017", New System.Data.DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, _
                                              New System.Data.DataColumn() {_IVA_017.ChiavePadreColumn, _IVA_017.Sys_NumArcColumn})
        Me.dtIVA_017.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.drlIVA_001IVA_017 = New System.Data.DataRelation("IVA_001IVA_017", New System.Data.DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, New System.Data.DataColumn() {_IVA_017.ChiavePadreColumn, _IVA_017.Sys_NumArcColumn})
        Me.Relations.Add(Me.drlIVA_001IVA_017)
        fkc = New System.Data.ForeignKeyConstraint _
                                             ("IVA_001IVA_019", New System.Data.DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, _
                                              New System.Data.DataColumn() {_IVA_019.ChiavePadreColumn, _IVA_019.Sys_NumArcColumn})
        Me.dtIVA_019.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.drlIVA_001IVA_019 = New System.Data.DataRelation("IVA_001IVA_019", New System.Data.DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, New System.Data.DataColumn() {_IVA_019.ChiavePadreColumn, _IVA_019.Sys_NumArcColumn})
        Me.Relations.Add(Me.drlIVA_001IVA_019)
        fkc = New System.Data.ForeignKeyConstraint _
                                             ("IVA_001IVA_055", New System.Data.DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, _
                                              New System.Data.DataColumn() {_IVA_055.ChiavePadreColumn, _IVA_055.Sys_NumArcColumn})
        Me.dtIVA_055.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.drlIVA_001IVA_055 = New System.Data.DataRelation("IVA_001IVA_055", New System.Data.DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, New System.Data.DataColumn() {_IVA_055.ChiavePadreColumn, _IVA_055.Sys_NumArcColumn})
        Me.Relations.Add(Me.drlIVA_001IVA_055)
        fkc = New System.Data.ForeignKeyConstraint _
                                             ("IVA_001IVA_088", New System.Data.DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, _
                                              New System.Data.DataColumn() {_IVA_088.ChiavePadreColumn, _IVA_088.Sys_NumArcColumn})
        Me.dtIVA_088.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.drlIVA_001IVA_088 = New System.Data.DataRelation("IVA_001IVA_088", New System.Data.DataColumn() {_IVA_001.KeyDicColumn, _IVA_001.Sys_NumArcColumn}, New System.Data.DataColumn() {_IVA_088.ChiavePadreColumn, _IVA_088.Sys_NumArcColumn})
        Me.Relations.Add(Me.drlIVA_001IVA_088)
    End Sub

    ''' <summary>
    ''' Returning False keeps property-based serialization from writing out the Tables collection,
    ''' because the typed class rebuilds its own tables in InitClass or from the XmlSchema entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: relations are rebuilt by InitClass or come with the merged schema, not
    ''' from a serialized Relations property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table by its exact runtime type. Equals on Type does not match subclasses or base
    ''' classes, so passing GetType(DataTableBase) finds no typed table here. Tables are searched in
    ''' collection order and the first match is returned; with no match the result is Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As System.Data.DataTable
        For Each dt In Me.Tables
            ' The cast to DataTableBase happens only after a match, so the returned table is the
            ' same object found in Me.Tables, not a copy.
            If dt.GetType().Equals(objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the cached field. After deserialization from a schema without IVA_001 this is
    ''' Nothing, and the dataset then has none of the foreign keys or relations that InitClass would
    ''' have created.
    ''' </summary>
    Public ReadOnly Property _IVA_001() As _IVA_001DataTable
        Get
            Return Me.dtIVA_001
        End Get
    End Property

    Public ReadOnly Property _IVA_011() As _IVA_011DataTable
        Get
            Return Me.dtIVA_011
        End Get
    End Property

    Public ReadOnly Property _IVA_016() As _IVA_016DataTable
        Get
            Return Me.dtIVA_016
        End Get
    End Property

    Public ReadOnly Property _IVA_017() As _IVA_017DataTable
        Get
            Return Me.dtIVA_017
        End Get
    End Property

    Public ReadOnly Property _IVA_019() As _IVA_019DataTable
        Get
            Return Me.dtIVA_019
        End Get
    End Property

    Public ReadOnly Property _IVA_055() As _IVA_055DataTable
        Get
            Return Me.dtIVA_055
        End Get
    End Property

    Public ReadOnly Property _IVA_088() As _IVA_088DataTable
        Get
            Return Me.dtIVA_088
        End Get
    End Property


    ''' <summary>
    ''' MyBase.Clone returns an instance of this class holding a copy of the schema without rows.
    ''' InitVars then points the clone's fields at the clone's own tables and relations, so its
    ''' properties do not return tables that are absent from its collections.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As dsTraIva_Dichiarazione = CType(MyBase.Clone, dsTraIva_Dichiarazione)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Dichiarazione
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IVA_001DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Typed table for the return itself. Bridator columns fall into a base group, a group with
        ''' suffix D and five Inc groups numbered up to Inc5, each repeating the same fields.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        ''' <summary>
        ''' KeyDic and Sys_NumArc together form the parent key of all six relations. Once the
        ''' foreign keys exist, the unique constraint they bring rejects a second row with the same
        ''' pair.
        ''' </summary>
        Private dcKeyDic As System.Data.DataColumn
        Private dcKeyRagSoc As System.Data.DataColumn
        Private dcKeyCodFis As System.Data.DataColumn
        Private dcSubIns As System.Data.DataColumn
        Private dcRegime As System.Data.DataColumn
        Private dcPrgForn As System.Data.DataColumn
        Private dcCodCaf As System.Data.DataColumn
        Private dcDatConsegna As System.Data.DataColumn
        Private dcCodAnag As System.Data.DataColumn
        Private dcTipoDich As System.Data.DataColumn
        Private dcPrgTipoDichRed As System.Data.DataColumn
        Private dcReddIrap As System.Data.DataColumn
        Private dcPrgTipoDichIrap As System.Data.DataColumn
        Private dcTipoDichSemp770 As System.Data.DataColumn
        Private dcCorrIntParz770 As System.Data.DataColumn
        Private dcTipoDichIrap As System.Data.DataColumn
        Private dcTipoDichCNM As System.Data.DataColumn
        Private dcImpDal As System.Data.DataColumn
        Private dcImpAl As System.Data.DataColumn
        Private dcSimulazione As System.Data.DataColumn
        Private dcPrgTipoDichCNM As System.Data.DataColumn
        Private dcSocFuse As System.Data.DataColumn
        Private dcRettPres As System.Data.DataColumn
        Private dcFisDiv As System.Data.DataColumn
        Private dcCodFis As System.Data.DataColumn
        Private dcParIva As System.Data.DataColumn
        Private dcArtig As System.Data.DataColumn
        Private dcAmmStr As System.Data.DataColumn
        Private dcEMail As System.Data.DataColumn
        Private dcCodEst As System.Data.DataColumn
        Private dcDesEst As System.Data.DataColumn
        Private dcNumIdIva As System.Data.DataColumn
        Private dcCognome As System.Data.DataColumn
        Private dcNome As System.Data.DataColumn
        Private dcDatNas As System.Data.DataColumn
        Private dcSesso As System.Data.DataColumn
        Private dcCodComNas As System.Data.DataColumn
        Private dcComNas As System.Data.DataColumn
        Private dcProNas As System.Data.DataColumn
        Private dcRagSoc As System.Data.DataColumn
        Private dcNatura As System.Data.DataColumn
        Private dcIndFis As System.Data.DataColumn
        Private dcCapFis As System.Data.DataColumn
        Private dcCodComFis As System.Data.DataColumn
        Private dcComFis As System.Data.DataColumn
        Private dcProFis As System.Data.DataColumn
        Private dcCodComFor As System.Data.DataColumn
        Private dcComFor As System.Data.DataColumn
        Private dcProFor As System.Data.DataColumn
        Private dcIndFor As System.Data.DataColumn
        Private dcCapFor As System.Data.DataColumn
        Private dcTelefono As System.Data.DataColumn
        Private dcFax As System.Data.DataColumn
        Private dcDataCes As System.Data.DataColumn
        Private dcCodAnaD As System.Data.DataColumn
        Private dcDatVarCarD As System.Data.DataColumn
        Private dcOraVarCarD As System.Data.DataColumn
        Private dcDatVarAnaD As System.Data.DataColumn
        Private dcOraVarAnaD As System.Data.DataColumn
        Private dcCodFisD As System.Data.DataColumn
        Private dcCodFisSoc As System.Data.DataColumn
        Private dcCodCar As System.Data.DataColumn
        Private dcArt74b As System.Data.DataColumn
        Private dcDatIniProc As System.Data.DataColumn
        Private dcDatFinProc As System.Data.DataColumn
        Private dcNoTerm As System.Data.DataColumn
        Private dcCognomeD As System.Data.DataColumn
        Private dcNomeD As System.Data.DataColumn
        Private dcSessoD As System.Data.DataColumn
        Private dcDatNasD As System.Data.DataColumn
        Private dcCodComNasD As System.Data.DataColumn
        Private dcComNasD As System.Data.DataColumn
        Private dcProNasD As System.Data.DataColumn
        Private dcTelefonoD As System.Data.DataColumn
        Private dcCodEstD As System.Data.DataColumn
        Private dcDesEstD As System.Data.DataColumn
        Private dcStatoFedD As System.Data.DataColumn
        Private dcLocResD As System.Data.DataColumn
        Private dcIndEstD As System.Data.DataColumn
        Private dcDatNomina As System.Data.DataColumn
        Private dcScaForn As System.Data.DataColumn
        Private dcIndFisF As System.Data.DataColumn
        Private dcCapFisF As System.Data.DataColumn
        Private dcCodComFisF As System.Data.DataColumn
        Private dcComFisF As System.Data.DataColumn
        Private dcProFisF As System.Data.DataColumn
        Private dcNonInviareMail As System.Data.DataColumn
        Private dcMailInviataDich As System.Data.DataColumn
        Private dcMailInviata26LP As System.Data.DataColumn
        Private dcMailInviataTrasSog As System.Data.DataColumn
        Private dcMailInviataImpTel As System.Data.DataColumn
        Private dcStampaScar As System.Data.DataColumn
        Private dcCodAnaInc As System.Data.DataColumn
        Private dcDatVarCarInc As System.Data.DataColumn
        Private dcOraVarCarInc As System.Data.DataColumn
        Private dcDatVarAnaInc As System.Data.DataColumn
        Private dcOraVarAnaInc As System.Data.DataColumn
        Private dcCodFisInc As System.Data.DataColumn
        Private dcCognomeInc As System.Data.DataColumn
        Private dcNomeInc As System.Data.DataColumn
        Private dcSessoInc As System.Data.DataColumn
        Private dcDatNasInc As System.Data.DataColumn
        Private dcCodComNasInc As System.Data.DataColumn
        Private dcComNasInc As System.Data.DataColumn
        Private dcProNasInc As System.Data.DataColumn
        Private dcTipoSoggInc As System.Data.DataColumn
        Private dcCodComResInc As System.Data.DataColumn
        Private dcComResInc As System.Data.DataColumn
        Private dcProResInc As System.Data.DataColumn
        Private dcIndResInc As System.Data.DataColumn
        Private dcCapResInc As System.Data.DataColumn
        Private dcTelefonoInc As System.Data.DataColumn
        Private dcCodAnaInc2 As System.Data.DataColumn
        Private dcDatVarCarInc2 As System.Data.DataColumn
        Private dcOraVarCarInc2 As System.Data.DataColumn
        Private dcDatVarAnaInc2 As System.Data.DataColumn
        Private dcOraVarAnaInc2 As System.Data.DataColumn
        Private dcCodFisInc2 As System.Data.DataColumn
        Private dcCognomeInc2 As System.Data.DataColumn
        Private dcNomeInc2 As System.Data.DataColumn
        Private dcSessoInc2 As System.Data.DataColumn
        Private dcDatNasInc2 As System.Data.DataColumn
        Private dcCodComNasInc2 As System.Data.DataColumn
        Private dcComNasInc2 As System.Data.DataColumn
        Private dcProNasInc2 As System.Data.DataColumn
        Private dcTipoSoggInc2 As System.Data.DataColumn
        Private dcCodComResInc2 As System.Data.DataColumn
        Private dcComResInc2 As System.Data.DataColumn
        Private dcProResInc2 As System.Data.DataColumn
        Private dcIndResInc2 As System.Data.DataColumn
        Private dcCapResInc2 As System.Data.DataColumn
        Private dcTelefonoInc2 As System.Data.DataColumn
        Private dcCodAnaInc3 As System.Data.DataColumn
        Private dcDatVarCarInc3 As System.Data.DataColumn
        Private dcOraVarCarInc3 As System.Data.DataColumn
        Private dcDatVarAnaInc3 As System.Data.DataColumn
        Private dcOraVarAnaInc3 As System.Data.DataColumn
        Private dcCodFisInc3 As System.Data.DataColumn
        Private dcCognomeInc3 As System.Data.DataColumn
        Private dcNomeInc3 As System.Data.DataColumn
        Private dcSessoInc3 As System.Data.DataColumn
        Private dcDatNasInc3 As System.Data.DataColumn
        Private dcCodComNasInc3 As System.Data.DataColumn
        Private dcComNasInc3 As System.Data.DataColumn
        Private dcProNasInc3 As System.Data.DataColumn
        Private dcTipoSoggInc3 As System.Data.DataColumn
        Private dcCodComResInc3 As System.Data.DataColumn
        Private dcComResInc3 As System.Data.DataColumn
        Private dcProResInc3 As System.Data.DataColumn
        Private dcIndResInc3 As System.Data.DataColumn
        Private dcCapResInc3 As System.Data.DataColumn
        Private dcTelefonoInc3 As System.Data.DataColumn
        Private dcCodAnaInc4 As System.Data.DataColumn
        Private dcDatVarCarInc4 As System.Data.DataColumn
        Private dcOraVarCarInc4 As System.Data.DataColumn
        Private dcDatVarAnaInc4 As System.Data.DataColumn
        Private dcOraVarAnaInc4 As System.Data.DataColumn
        Private dcCodFisInc4 As System.Data.DataColumn
        Private dcCognomeInc4 As System.Data.DataColumn
        Private dcNomeInc4 As System.Data.DataColumn
        Private dcSessoInc4 As System.Data.DataColumn
        Private dcDatNasInc4 As System.Data.DataColumn
        Private dcCodComNasInc4 As System.Data.DataColumn
        Private dcComNasInc4 As System.Data.DataColumn
        Private dcProNasInc4 As System.Data.DataColumn
        Private dcTipoSoggInc4 As System.Data.DataColumn
        Private dcCodComResInc4 As System.Data.DataColumn
        Private dcComResInc4 As System.Data.DataColumn
        Private dcProResInc4 As System.Data.DataColumn
        Private dcIndResInc4 As System.Data.DataColumn
        Private dcCapResInc4 As System.Data.DataColumn
        Private dcTelefonoInc4 As System.Data.DataColumn
        Private dcCodAnaInc5 As System.Data.DataColumn
        Private dcDatVarCarInc5 As System.Data.DataColumn
        Private dcOraVarCarInc5 As System.Data.DataColumn
        Private dcDatVarAnaInc5 As System.Data.DataColumn
        Private dcOraVarAnaInc5 As System.Data.DataColumn
        Private dcCodFisInc5 As System.Data.DataColumn
        Private dcCognomeInc5 As System.Data.DataColumn
        Private dcNomeInc5 As System.Data.DataColumn
        Private dcSessoInc5 As System.Data.DataColumn
        Private dcDatNasInc5 As System.Data.DataColumn
        Private dcCodComNasInc5 As System.Data.DataColumn
        Private dcComNasInc5 As System.Data.DataColumn
        Private dcProNasInc5 As System.Data.DataColumn
        Private dcTipoSoggInc5 As System.Data.DataColumn
        Private dcCodComResInc5 As System.Data.DataColumn
        Private dcComResInc5 As System.Data.DataColumn
        Private dcProResInc5 As System.Data.DataColumn
        Private dcIndResInc5 As System.Data.DataColumn
        Private dcCapResInc5 As System.Data.DataColumn
        Private dcTelefonoInc5 As System.Data.DataColumn
        Private dcCodAnaSocD As System.Data.DataColumn
        Private dcDenSocDic As System.Data.DataColumn
        Private dcMailInviataSaldo As System.Data.DataColumn
        Private dcMailInviataCirc As System.Data.DataColumn
        Private dcForzaDati As System.Data.DataColumn
        Private dcVariazioneCF As System.Data.DataColumn
        Private dcStartUp As System.Data.DataColumn
        Private dcStatoTelDichIva As System.Data.DataColumn
        Private dcStatoTelDichIva26 As System.Data.DataColumn
        Private dcStatoTelDichIva74 As System.Data.DataColumn
        Private dcMailInviataVers As System.Data.DataColumn
        Private dcCodCafCassFisc As System.Data.DataColumn
        Private dcStatoOTPImpTelIva As System.Data.DataColumn
        'Inserita da Migrazione ------------------------------------------------------------------
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        '-----------------------------------------------------------------------------------------

        Friend Sub New()
            ' The name passed here is the one the dataset uses in its Tables and InitVars lookups
            ' and in the deserialization check, so it must stay IVA_001.
            MyBase.New("IVA_001")
            ' InitClass runs before the DataTableBase settings below are assigned. This is the
            ' constructor used by the dataset's own InitClass, so the KeyDicColumn and
            ' Sys_NumArcColumn that the foreign keys need must be available once it returns.
            Me.InitClass()
            ' These five values are also set in the schema-based constructor below. Changing one
            ' here without the other makes a deserialized table differ from a newly built one.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used by the dataset's serialization constructor, which passes the table parsed from the
        ''' XmlSchema entry. Only TableName is read from it.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Only the name of the schema table is taken; bridator columns and rows are not copied
            ' here.
            MyBase.New(table.TableName)
            ' Same fixed values as the parameterless constructor, so a table rebuilt during
            ' deserialization carries the same DataTableBase settings as one built by InitClass.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

    End Class
End Class
