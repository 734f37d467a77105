Imports Bridator.lannodor.Base.Serv_Persistenza

''' <summary>
''' The rules the jobs rest on: each call form of GetField…/SetField that the typed rows use,
''' reached through a real property of part 002, and the table's key and width rules.
''' </summary>
Public Class RuleTests

    ''' <summary>
    ''' A new row reads the type's empty value (and 0 with bolNegative), then gives back what is
    ''' written, and with bolNegative its sign-inverted reading. Each case is one call form.
    ''' </summary>
    <Theory>
    <InlineData(GetType(ds760_388), "760_388", "Importo", 1500L, 1500L, True)>         ' GetFieldlong(cell, name, flag); SetField(cell, value, name)
    <InlineData(GetType(ds760_388), "760_388", "IntAiuto", 2.5, 2.5, True)>            ' GetFieldDec(cell, name, flag)
    <InlineData(GetType(ds760_388), "760_388", "TipoNorma", 3S, 3S, False)>            ' GetFieldShort(cell, name)
    <InlineData(GetType(ds760_388), "760_388", "Anno", "2023", "2023", False)>         ' GetFieldString(cell, name)
    <InlineData(GetType(ds760_388), "760_388", "Sys_NumDic", 7, 7, False)>             ' GetFieldInt(cell, name)
    <InlineData(GetType(ds760_184), "760_184", "Z15_Periodo", "2023", "2023", False)>  ' SetField(Of T)(cell, value, name)
    <InlineData(GetType(ds760_131), "760_131", "ChiaveMov", "M1", "M1", False)>        ' GetFieldString(column); SetField(column, value)
    <InlineData(GetType(ds760_131), "760_131", "CompDedotti_1", 1500L, 1500L, True)>   ' GetFieldlong(column[, flag])
    <InlineData(GetType(ds760_131), "760_131", "Interpello_1", 2S, 2S, False)>         ' GetFieldShort(column)
    <InlineData(GetType(ds760_131), "760_131", "Sys_NumDic", 7, 7, False)>             ' GetFieldInt(column)
    <InlineData(GetType(ds760_122), "760_122", "Tot_S1_Cod69", 1500L, 1500L, True)>    ' GetFieldlong(Of Object)(cell, name, flag)
    <InlineData(GetType(ds760_334), "760_334", "FLAG", "A", "A", False)>               ' GetFieldString(Of Object)(cell, name)
    <InlineData(GetType(ds760_334), "760_334", "CS23_OrdImm", 2S, 2S, False)>          ' GetFieldShort(Of Object)(cell, name)
    <InlineData(GetType(ds760_334), "760_334", "Sys_NumDic", 7, 7, False)>             ' GetFieldInt(Of Object)(cell, name)
    <InlineData(GetType(ds760_Obbligatori), "760_032", "Q20E_Deb", 1500L, 1500L, True)> ' GetFieldInt64(cell, name, flag)
    <InlineData(GetType(ds760_Obbligatori), "760_032", "UtiCreIrpeg", 3S, 3S, False)>  ' GetFieldShort(name); SetField(value, name)
    <InlineData(GetType(dsTraBIL_Dichiarazione), "BIL_005", "CostoBII2", 1500L, 1500L, True)> ' GetField(Of Long)(cell, name, flag)
    <InlineData(GetType(ds760_280), "760_280", "RimFinAggFisso", 1500L, 1500L, True)>  ' GetField(cell, name, flag)
    <InlineData(GetType(ds760_067), "760_067", "FLAG", "A", "A", False)>               ' GetFieldString(column, name); SetField(column, value, name)
    <InlineData(GetType(ds760_067), "760_067", "PatNettoFin", 1500L, 1500L, True)>     ' GetFieldlong(column, name, flag)
    <InlineData(GetType(ds760_067), "760_067", "Calc_Ris", 1S, 1S, False)>             ' GetFieldShort(column, name)
    <InlineData(GetType(ds760_067), "760_067", "Sys_NumDic", 7, 7, False)>             ' GetFieldInt(column, name)
    <InlineData(GetType(ds760_172), "760_172", "GC15VocSociale_Ires", 1500L, 1500L, True)> ' GetFieldlong(name[, flag]); SetField(value, name)
    <InlineData(GetType(ds760_155), "760_155", "X_IAccDovRid", 2.5, 2.5, True)>        ' GetFieldDec(column[, flag])
    <InlineData(GetType(ds760_026), "760_026", "IdImmobile", 1500L, 1500L, True)>      ' GetFieldInt64("", cell, name[, flag])
    <InlineData(GetType(ds760_026), "760_026", "TotCanoneStabUt3", 2.5, 2.5, True)>    ' GetFieldDec("", cell, name[, flag])
    <InlineData(GetType(ds760_026), "760_026", "Riporto", 2S, 2S, False)>              ' GetFieldInt16(cell, name)
    <InlineData(GetType(ds760_026), "760_026", "Sys_NumDic", 7, 7, False)>             ' GetFieldInt32(cell, name)
    <InlineData(GetType(ds760_215), "760_215", "FLAG", "AB", "A", False)>              ' GetFieldString(cell, length); SetField(Of String)(cell, value, length)
    <InlineData(GetType(ds760_215), "760_215", "Calcolo", 2S, 2S, False)>              ' GetFieldShort(cell); SetField(Of T)(cell, value)
    <InlineData(GetType(ds760_215), "760_215", "Sys_NumDic", 7, 7, False)>             ' GetFieldInt(cell)
    <InlineData(GetType(ds760_215), "760_215", "Reddito", 1500L, 1500L, True)>         ' GetFieldlong(cell, flag)
    <InlineData(GetType(ds760_103), "760_103", "FC31", 1500L, 1500L, True)>            ' GetFieldlong/SetField(CType(cell, Object), …)
    <InlineData(GetType(ds760_093), "760_093", "DatVar", "230101", "230101", False)>   ' SetField(cell, value, name) on a local cell
    Public Sub EachCallFormReadsEmptyThenGivesBackWhatIsWritten(ByVal dataSet As Type, ByVal table As String, ByVal field As String,
                                                                ByVal written As Object, ByVal expected As Object, ByVal hasNegative As Boolean)
        Dim ds = CType(Activator.CreateInstance(dataSet), DataSet)
        Dim row As Object = ds.Tables(table).NewRow()
        Dim empty = CallByName(row, field, CallType.Get)
        Assert.Equal(If(TypeOf expected Is String, CObj(""), CTypeDynamic(0, empty.GetType())), empty)
        If hasNegative Then Assert.Equal(0D, CDec(CallByName(row, field, CallType.Get, True)))

        Assert.Equal(0, MessageBoxes.CloseShown(Sub() CallByName(row, field, CallType.Let, written)))
        Dim read = CallByName(row, field, CallType.Get)
        Assert.Equal(CTypeDynamic(expected, read.GetType()), read)
        If hasNegative Then Assert.Equal(-CDec(expected), CDec(CallByName(row, field, CallType.Get, True)))
    End Sub

    <Fact>
    Public Sub TableRefusesDuplicateKeysAndOverlongStrings()
        Dim periodo As New dsTraBIL_Periodo()
        Assert.Null(periodo._BIL_001.FindByKey("K1"))

        Dim ds As New ds760_388()
        Dim t = ds._760_388
        Assert.Null(t.FindByKey("P1", "C1", "C2", "M1", "001"))
        Dim first = t.New_760_388Row()
        Dim twin = t.New_760_388Row()
        For Each row In {first, twin}
            row.ChiavePadreDic = "P1" : row.ChiavePadreCustom = "C1" : row.ChiaveCustom = "C2"
            row.ChiaveMov = "M1" : row.Sys_NumArc = "001" : row.Sys_NumDic = 1
        Next
        t.Add_760_388Row(first)
        Assert.Throws(Of ConstraintException)(Sub() t.Add_760_388Row(twin))
        Assert.Equal(1, t.Count)

        first.FLAG = "A"
        Assert.Throws(Of ArgumentException)(Sub() first.FLAG = "AB")
        Assert.Equal("A", first.FLAG)
    End Sub

    ''' <summary>The combo check must not take a digit of a longer allowed value ("0|14|16") for an allowed one.</summary>
    <Fact>
    Public Sub ComboRefusesADigitOfALongerAllowedValue()
        Dim ds As New ds760_203()
        Dim row = ds._760_203.New_760_203Row()
        Assert.Equal(0, MessageBoxes.CloseShown(Sub() row.Aliquota = 14))
        Assert.Equal(1, MessageBoxes.CloseShown(Sub() row.Aliquota = 4))
        Assert.Equal(14S, row.Aliquota)
    End Sub

End Class
