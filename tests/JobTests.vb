Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.lannodor.Base.Serv_Persistenza

''' <summary>
''' One test a job of part 002, each through the parts' own classes
''' as a caller uses them, each on at least two items of input.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' The typed tables and their database facts, column types, widths, defaults and keys are all
    ''' set up by the data set's constructor. The test reads them back through the typed accessors.
    ''' </summary>
    <Fact>
    Public Sub NewDataSetBuildsItsTypedTables()
        ' The typed property and the Tables entry of the same name must be one object, so rows
        ' added through either are seen by both.
        Dim norme As New ds760_388()
        Dim t = norme._760_388
        Assert.Same(t, norme.Tables("760_388"))
        ' OrdineAggiornamento goes through CStr so that all five facts fit one string array.
        ' Schema is expected to be empty.
        Assert.Equal({"BNSTUDIO-2023", "2023", "", "0", "lannodor"},
                     {t.NomeDatabase, t.YearForDbUnico, t.Schema, CStr(t.OrdineAggiornamento), t.ProgramNs})
        Assert.Equal(GetType(Short), t.TipoNormaColumn.DataType)
        Assert.Equal(GetType(Decimal), t.IntAiutoColumn.DataType)
        Assert.Equal(1, t.FLAGColumn.MaxLength)
        ' A DBNull default means a new row's Importo cell starts empty, and the typed getters then
        ' read it as 0.
        Assert.True(IsDBNull(t.ImportoColumn.DefaultValue))
        Assert.Equal(True, t.ChiavePadreDicColumn.ExtendedProperties("PK"))
        ' The key has five columns and their order matters: FindByKey takes its arguments in this
        ' same order.
        Assert.Equal({t.ChiavePadreDicColumn, t.ChiavePadreCustomColumn, t.ChiaveCustomColumn, t.ChiaveMovColumn, t.Sys_NumArcColumn}, t.PrimaryKey)
        ' Auto-increment gives Sys_Identity a value without the caller setting it. Later lookups
        ' by key pass that value back in.
        Assert.True(t.Sys_IdentityColumn.AutoIncrement)

        ' A second data set holds a parent table and a child table, checked the same way.
        Dim related As New dsTraBIL_Periodo()
        Dim child = related._BIL_004
        Assert.Equal({"BNSTUDIO", "0000", "", "1", "lannodor"},
                     {child.NomeDatabase, child.YearForDbUnico, child.Schema, CStr(child.OrdineAggiornamento), child.ProgramNs})
        Assert.Equal({child.ChiavePadreColumn, child.Sys_IdentityColumn}, child.PrimaryKey)
        Assert.Equal({related._BIL_001.KeyDicColumn}, related._BIL_001.PrimaryKey)
        ' The relation is found under the two table names joined. Its Cascade delete rule means
        ' removing a parent row also removes its child rows.
        Dim relation = related.Relations("BIL_001BIL_004")
        Assert.Equal({related._BIL_001.KeyDicColumn}, relation.ParentColumns)
        Assert.Equal({child.ChiavePadreColumn}, relation.ChildColumns)
        Assert.Equal(Rule.Cascade, relation.ChildKeyConstraint.DeleteRule)
    End Sub

    <Fact>
    Public Sub TablesKeepRowsAndFollowTheirRelations()
        Dim periodo As New dsTraBIL_Periodo()
        Dim dic = periodo._BIL_001.New_BIL_001Row()
        dic.KeyDic = "K1"
        periodo._BIL_001.Add_BIL_001Row(dic)
        ' Giving ChiavePadre the parent's KeyDic is all the relation needs to link the two rows;
        ' no parent row is assigned here.
        Dim per = periodo._BIL_004.New_BIL_004Row()
        per.ChiavePadre = "K1"
        periodo._BIL_004.Add_BIL_004Row(per)
        Assert.Same(dic, per._BIL_001RowParent)
        Assert.Equal({per}, dic.GetBIL_004Rows())
        ' The child's key is ChiavePadre plus the auto-incremented Sys_Identity.
        Assert.Same(per, periodo._BIL_004.FindByKey("K1", per.Sys_Identity))
        Assert.Equal(1, periodo._BIL_004.Count)
        Assert.Same(per, periodo._BIL_004(0))
        Assert.Equal(New Object() {per}, periodo._BIL_004.Cast(Of Object)())
        ' Removing the row takes it out of the table and out of the parent's child list.
        periodo._BIL_004.Remove_BIL_004Row(per)
        Assert.Equal(0, periodo._BIL_004.Count)
        Assert.Empty(dic.GetBIL_004Rows())

        Dim anag As New dsTraIMP_Anagrafica()
        Dim imp = anag._IMP_001.New_IMP_001Row()
        imp.KeyDic = "K2"
        imp.Sys_NumArc = "A1"
        anag._IMP_001.Add_IMP_001Row(imp)
        Dim sub088 = anag._IMP_088.New_IMP_088Row()
        sub088.ChiaveCustom = "C1"
        sub088.Sys_NumDic = 1
        ' Here the link is made the other way: setting the parent row copies the parent's KeyDic
        ' and Sys_NumArc into ChiavePadre and Sys_NumArc, as the next assert shows.
        sub088._IMP_001RowParent = imp
        anag._IMP_088.Add_IMP_088Row(sub088)
        Assert.Equal({"K2", "A1"}, {sub088.ChiavePadre, sub088.Sys_NumArc})
        Assert.Equal({sub088}, imp.GetIMP_088Rows())
        ' The child's key is the parent key, its own ChiaveCustom and the shared archive number,
        ' in that order.
        Assert.Same(sub088, anag._IMP_088.FindByKey("K2", "C1", "A1"))
        Assert.Same(imp, anag._IMP_001.FindByKey("K2", "A1"))
        Assert.Same(sub088, anag._IMP_088(0))
        Assert.Equal(New Object() {sub088}, anag._IMP_088.Cast(Of Object)())
        anag._IMP_088.Remove_IMP_088Row(sub088)
        Assert.Equal(0, anag._IMP_088.Count)
        Assert.Empty(imp.GetIMP_088Rows())
    End Sub

    <Fact>
    Public Sub EmptyZFieldReadsTheColumnsNegativeDefault()
        Dim ds As New ds760_005()
        Dim row = ds._760_005.New_760_005Row()
        ' An empty RH16_Z reads 0 under bolNegative. After writing 1500, both readings give 1500,
        ' because this property keeps the stored sign instead of inverting it.
        Assert.Equal(0L, row.RH16_Z(True))
        row.RH16_Z = 1500
        Assert.Equal({1500L, 1500L}, {row.RH16_Z, row.RH16_Z(True)})
    End Sub

    <Fact>
    Public Sub ComboColumnRefusesAValueItDoesNotAllow()
        Dim norme As New ds760_388()
        Dim norma = norme._760_388.New_760_388Row()
        ' CloseShown returns 0 when the setter accepts the value. It returns 1 when the setter
        ' shows a box and keeps the earlier value, which is why 5 is still held afterwards.
        Assert.Equal(0, MessageBoxes.CloseShown(Sub() norma.TipoNorma = 5))
        Assert.Equal(1, MessageBoxes.CloseShown(Sub() norma.TipoNorma = 4))
        Assert.Equal(5S, norma.TipoNorma)

        Dim fondi As New ds760_035()
        Dim fondo = fondi._760_035.New_760_035Row()
        Assert.Equal(0, MessageBoxes.CloseShown(Sub() fondo.TipoFondo = "B"))
        Assert.Equal(1, MessageBoxes.CloseShown(Sub() fondo.TipoFondo = "Z"))
        ' An empty string is refused like any value outside the list. Nothing is accepted and then
        ' reads back as an empty string.
        Assert.Equal(1, MessageBoxes.CloseShown(Sub() fondo.TipoFondo = ""))
        Assert.Equal("B", fondo.TipoFondo)
        Assert.Equal(0, MessageBoxes.CloseShown(Sub() fondo.TipoFondo = Nothing))
        Assert.Equal("", fondo.TipoFondo)

        ' The combo offers 0, 1 and 2 for X46EsoneroGar.
        Dim obbligatori As New ds760_Obbligatori()
        Dim garanzia = obbligatori._760_032.New_760_032Row()
        ' 2 is the highest value the combo offers, and it must be accepted.
        Assert.Equal(0, MessageBoxes.CloseShown(Sub() garanzia.X46EsoneroGar = 2))
        Assert.Equal(2S, garanzia.X46EsoneroGar)
    End Sub

    ''' <summary>
    ''' Clone copies the schema but no rows. The copy's typed accessors must reach its own tables,
    ''' and its relation must still link rows added to it.
    ''' </summary>
    <Fact>
    Public Sub CloneWritesIntoItsOwnColumns()
        Dim periodo As New dsTraBIL_Periodo()
        Dim copy = CType(periodo.Clone(), dsTraBIL_Periodo)
        Assert.NotSame(periodo._BIL_001, copy._BIL_001)
        Dim dic = copy._BIL_001.New_BIL_001Row()
        dic.KeyDic = "K1"
        copy._BIL_001.Add_BIL_001Row(dic)
        Dim per = copy._BIL_004.New_BIL_004Row()
        per.ChiavePadre = "K1"
        per.TipoBilancio = 1
        copy._BIL_004.Add_BIL_004Row(per)
        Assert.Equal({per}, dic.GetBIL_004Rows())
        Assert.Equal({0, 0}, {periodo._BIL_001.Count, periodo._BIL_004.Count})

        Dim norme As New ds760_388()
        ' Cloning one typed table must give back the same typed class, whose column accessors bind
        ' to the clone's columns and not the source's.
        Dim table = CType(norme._760_388.Clone(), ds760_388._760_388DataTable)
        Dim norma = table.New_760_388Row()
        norma.Importo = 1500
        Assert.Same(table, table.ImportoColumn.Table)
        Assert.Equal(1500L, norma.Importo)
        Assert.Equal(0, norme._760_388.Count)
    End Sub

    <Fact>
    Public Sub SerializedDataSetReadsBackThroughItsConstructor()
        Dim norme As New ds760_388()
        Dim norma = norme._760_388.New_760_388Row()
        ' All five key columns are set, so FindByKey can locate the row after the round trip.
        norma.ChiavePadreDic = "P1" : norma.ChiavePadreCustom = "C1" : norma.ChiaveCustom = "C2"
        norma.ChiaveMov = "M1" : norma.Sys_NumArc = "001" : norma.Sys_NumDic = 4
        norma.Importo = 1500 : norma.IntAiuto = 2.5D
        norme._760_388.Add_760_388Row(norma)
        Dim normeBack = RoundTrip(norme)
        Dim back = normeBack._760_388.FindByKey("P1", "C1", "C2", "M1", "001")
        Assert.Equal(1500L, back.Importo)
        ' The bolNegative reading inverts the sign, so the stored 2.5 reads back as -2.5.
        Assert.Equal(-2.5D, back.IntAiuto(True))
        ' GetTabellaByType returns the table of the given typed class, and Nothing when the data
        ' set holds no table of that class.
        Assert.Same(normeBack._760_388, normeBack.GetTabellaByType(GetType(ds760_388._760_388DataTable)))

        Dim periodo As New dsTraBIL_Periodo()
        Dim dic = periodo._BIL_001.New_BIL_001Row()
        dic.KeyDic = "K1"
        periodo._BIL_001.Add_BIL_001Row(dic)
        Dim per = periodo._BIL_004.New_BIL_004Row()
        per.ChiavePadre = "K1"
        per.TipoBilancio = 1
        periodo._BIL_004.Add_BIL_004Row(per)
        Dim periodoBack = RoundTrip(periodo)
        ' The relation must survive deserialization too: the child is reached from the rebuilt
        ' parent.
        Dim perBack = periodoBack._BIL_001.FindByKey("K1").GetBIL_004Rows().Single()
        Assert.Equal(1S, perBack.TipoBilancio)
        Assert.Same(periodoBack._BIL_001, perBack._BIL_001RowParent.Table)
        Assert.Same(periodoBack._BIL_004, periodoBack.GetTabellaByType(GetType(dsTraBIL_Periodo._BIL_004DataTable)))
        Assert.Null(periodoBack.GetTabellaByType(GetType(ds760_388._760_388DataTable)))
    End Sub

    ''' <summary>
    ''' BinaryFormatter writes the data set and rebuilds it through the data set's serialization
    ''' constructor, so a typed data set lacking a working one fails here.
    ''' </summary>
    Private Shared Function RoundTrip(Of T As DataSet)(ByVal ds As T) As T
        Using stream As New MemoryStream()
            Dim formatter As New BinaryFormatter()
            formatter.Serialize(stream, ds)
            ' Serialize leaves the stream at its end, so it must be rewound before reading.
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), T)
        End Using
    End Function

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub HostLoadsComboDefinitionsAndKeepsOneItHolds(ByVal alreadyHeld As Boolean)
        Dim config As New DbConfig()
        Dim held As ComboProgram = If(alreadyHeld, New ComboProgram(), Nothing)
        If alreadyHeld Then config.Combo.Add("lannodor", held)
        Dim info As New InfoProgram()
        info.LoadComboDefinitions(config)
        Dim registered = config.Combo("lannodor")
        If alreadyHeld Then Assert.Same(held, registered)
        info.LoadComboDefinitions(config)
        info.LoadTablesArchivi(config)
        Assert.Equal(1, config.Combo.Count)
        Assert.Same(registered, config.Combo("lannodor"))
    End Sub

End Class
