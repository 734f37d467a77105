' Defines a nested data table bound to table BIL_006, whose two constructors give it the same
' database name, year value, empty schema, update order and program namespace.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _BIL_006DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Friend Sub New()
            MyBase.New("BIL_006")
            ' Only this constructor calls InitClass; the table-based constructor below skips it.
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 2
            '>>>>> BEGIN 46152 - TRADUZ. BIL_ws01 - 21/09/2009
            Me.ProgramNs = "lannodor"
            '<<<<< END
        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Only the name is taken from the given table; its columns and rows are not read here.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 2
            '>>>>> BEGIN 46152 - TRADUZ. BIL_ws01 - 21/09/2009
            Me.ProgramNs = "lannodor"
            '<<<<< END
        End Sub

    End Class

End Class
