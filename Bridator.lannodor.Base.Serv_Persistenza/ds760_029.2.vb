' Builds the data table 760_029 inside the ds760_029 data set, with two constructors that set the
' same database name, year, empty schema, zero order value and namespace.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        Friend Sub New()
            MyBase.New("760_029")
            ' InitClass runs after the fixed table name is given and before the properties are
            ' set.
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
            ' The name comes from the passed table; the values below repeat those of the
            ' parameterless constructor.
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

    End Class
End Class
