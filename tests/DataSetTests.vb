Imports Bridator.lannodor.Base.Serv_Persistenza

Public Class DataSetTests

    <Fact>
    Public Sub TypedRowKeepsWhatIsWritten()
        Dim ds As New ds760_002()
        Dim row As ds760_002._760_002Row = ds._760_002.New_760_002Row()
        row.ChiavePadre = "P1"
        row.ChiaveCustom = "C1"
        row.ChiaveMov = "M1"
        row.Sys_NumArc = "001"
        row.Sys_NumDic = 4
        row.C1 = 1500
        row.C6VarDimCod01 = "AB"
        ds._760_002.Add_760_002Row(row)

        Dim found = ds._760_002.FindByKey("P1", "C1", "M1", "001")
        Assert.Same(row, found)
        Assert.Equal(1500L, found.C1)
        Assert.Equal(-1500L, found.C1(True))
        Assert.Equal("AB", found.C6VarDimCod01)
        Assert.Equal(0L, found.C2)
    End Sub

End Class
