Imports SelteNia.Base.Serv_PerSysTracont

''' <summary>The transfer data set dsTmpTraSC of part 001.</summary>
Public Class TransferTests

    <Fact>
    Public Sub RecordTablesDescribeTheirFieldsAndLength()
        Dim ds As New dsTmpTraSC()
        Assert.Equal(23, ds.Tables.Count)
        Dim rg = ds.X806RGEnti
        Assert.Equal({2, 12, 2, 3}, {rg.ExtTipoCampoOrg(rg.X806_RicVendPrestColumn), rg.ExtLenCampoOrg(rg.X806_RicVendPrestColumn),
                                     rg.ExtLenDec(rg.X806_RicVendPrestColumn), rg.ExtTipoValidita(rg.X806_RicVendPrestColumn)})
        Assert.Equal({4, 28, 2, 0}, {rg.ExtTipoCampoOrg(rg.X806_ComAtColumn), rg.ExtLenCampoOrg(rg.X806_ComAtColumn),
                                     rg.ExtLenDec(rg.X806_ComAtColumn), rg.ExtTipoValidita(rg.X806_ComAtColumn)})

        ' Each record table has its own readers, so they are reached late bound: a String column is
        ' as wide as its field, and the fields add up to the record length (but in X802RFSoc, whose
        ' Decimal widths the code does not give; see README).
        Dim wrong As New List(Of String)
        For Each table As Object In ds.Tables
            Dim width As Integer = 0
            For Each column As DataColumn In table.Columns
                width += table.ExtLenCampoOrg(column)
                If column.MaxLength > 0 AndAlso column.MaxLength <> table.ExtLenCampoOrg(column) Then wrong.Add(column.ColumnName)
            Next
            If width <> table.RetLenTab AndAlso table IsNot ds.X802RFSoc Then wrong.Add($"{table.TableName}: fields {width}, RetLenTab {table.RetLenTab}")
        Next
        Assert.Empty(wrong)
    End Sub

    <Fact>
    Public Sub X802RowGivesBackDecimalStringDateAndBoolean()
        Dim ds As New dsTmpTraSC()
        Dim table = ds.X802RFSoc
        Dim full = table.NewX802RFSocRow()
        full.X802_SocEnte = 1234.56D
        full.X802_CodFis = "12345678901XYZ"
        full.X802_IniPer = #3/31/2023#
        full.X802_Simulazione = True
        table.AddX802RFSocRow(full)
        Dim blank = table.NewX802RFSocRow()
        blank.X802_SocEnte = 0
        blank.X802_CodFis = ""
        blank.X802_IniPer = Nothing
        blank.X802_Simulazione = False
        table.AddX802RFSocRow(blank)

        Assert.Equal(2, table.Count)
        Assert.Equal(1234.56D, table(0).X802_SocEnte)
        Assert.Equal("12345678901", table(0).X802_CodFis)
        Assert.Equal(#3/31/2023#, table(0).X802_IniPer)
        Assert.True(table(0).X802_Simulazione)
        Assert.Equal(0D, table(1).X802_SocEnte)
        Assert.Equal("", table(1).X802_CodFis)
        Assert.Equal(Date.MinValue, table(1).X802_IniPer)
        Assert.False(table(1).X802_Simulazione)
    End Sub

End Class
