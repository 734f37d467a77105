Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Windows.Forms
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.lannodor.Base.Serv_Persistenza
Imports SelteNia.Base.Serv_PerSysTracont

''' <summary>
''' Does the host's part, which the framework would do: a DbConfig and the InfoProgram calls, then
''' one data set of each part, filled from the command line.
''' Arguments: a key (ChiaveMov, up to 4 characters) and an amount; "M001 1500" when none are given.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        Dim chiave As String = If(args.Length > 0, Left(args(0), 4), "M001")
        Dim importo As Long = If(args.Length > 1, CLng(args(1)), 1500)

        ' 1. The host's calls.
        Dim cfg As New DbConfig()
        Dim info As New InfoProgram()
        info.LoadComboDefinitions(cfg)
        info.LoadTablesArchivi(cfg)
        For Each k As String In cfg.Combo.Keys
            Console.WriteLine("Combo: {0} = {1}", k, cfg.Combo(k).GetType().FullName)
        Next

        ' 2. One data set of part 002, a row written through the typed properties and found by key.
        Dim ds As New ds760_388()
        Dim row As ds760_388._760_388Row = ds._760_388.New_760_388Row()
        row.ChiavePadreDic = "0001"
        row.ChiavePadreCustom = "001"
        row.ChiaveCustom = "001"
        row.ChiaveMov = chiave
        row.Sys_NumArc = "001"
        row.Sys_NumDic = 1
        row.Importo = importo
        row.Settore = 2
        ds._760_388.Add_760_388Row(row)
        Dim found As ds760_388._760_388Row = ds._760_388.FindByKey("0001", "001", "001", chiave, "001")
        Console.WriteLine("ds760_388 FindByKey {0}: Importo {1}, Importo(bolNegative) {2}", found.ChiaveMov, found.Importo, found.Importo(True))

        ' The transfer data set of part 001.
        Dim tra As New dsTmpTraSC()
        Dim ana As dsTmpTraSC.X801AnagraRow = tra.X801Anagra.NewX801AnagraRow()
        ana.X801_CodFis = chiave
        tra.X801Anagra.AddX801AnagraRow(ana)
        Dim rf As dsTmpTraSC.X802RFSocRow = tra.X802RFSoc.NewX802RFSocRow()
        rf.X802_CodFis = chiave
        rf.X802_Ricavi = importo
        tra.X802RFSoc.AddX802RFSocRow(rf)
        Console.WriteLine("dsTmpTraSC X801Anagra {0} row(s), X802RFSoc {1}: X802_Ricavi {2}, record length {3}",
                          tra.X801Anagra.Count, tra.X802RFSoc(0).X802_CodFis, tra.X802RFSoc(0).X802_Ricavi, tra.X802RFSoc.RetLenTab)

        ' 3. Settore allows 0 to 5, so 9 makes the code show its MsgBox. The box closes itself after
        ' 5 seconds, so that a run under xvfb-run, where nobody can click, ends too.
        Using t As New Timer() With {.Interval = 5000}
            AddHandler t.Tick, Sub() If Application.OpenForms.Count > 0 Then Application.OpenForms(0).Close()
            t.Start()
            found.Settore = 9
        End Using
        Console.WriteLine("Settore after setting 9: {0}", found.Settore)

        ' 4. Clone, write the clone to a file and read it back (the data set's New(info, context)).
        Dim cln As ds760_388 = CType(ds.Clone(), ds760_388)
        cln._760_388.ImportRow(found)
        Dim file As String = Path.Combine(Path.GetTempPath(), "ds760_388.bin")
        Using fs As New FileStream(file, FileMode.Create)
            Call New BinaryFormatter().Serialize(fs, cln)
        End Using
        Dim copy As ds760_388
        Using fs As New FileStream(file, FileMode.Open)
            copy = CType(New BinaryFormatter().Deserialize(fs), ds760_388)
        End Using
        Console.WriteLine("Copy read from {0}: {1} row(s), Importo {2}, Importo(bolNegative) {3}",
                          file, copy._760_388.Count, copy._760_388(0).Importo, copy._760_388(0).Importo(True))
    End Sub

End Module
