' Defines the BIL_088 table of this dataset, giving it the same database, year, schema,
' update-order and namespace settings whether it is built new or from an existing table.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Friend Sub New()
            MyBase.New("BIL_088")
            InitClass()
            NomeDatabase = "BNSTUDIO"
            YearForDbUnico = "0000"
            Schema = ""
            OrdineAggiornamento = 4
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the given table's name is copied, and unlike the parameterless constructor this one
        ''' does not call InitClass.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO"
            YearForDbUnico = "0000"
            Schema = ""
            OrdineAggiornamento = 4
            ProgramNs = "lannodor"
        End Sub

    End Class

End Class
