' Gives the 760_178 table of this dataset its database settings: both constructors set the same
' database name, year, empty schema, update order zero and program namespace once the base
' constructor has named the table.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_178
    Inherits DataSetBase


#Region " DataTable "
    Partial Public Class _760_178DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Costructors "

        Friend Sub New()
            MyBase.New("760_178")
            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' The name comes from the table passed in, so it can differ from 760_178.
            MyBase.New(table.TableName)
            ' These values repeat those of the parameterless constructor, so change both together
            ' to keep the two ways of building the table alike.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
#End Region

    End Class
#End Region

End Class
