' Defines the table "760_029" in the ds760_Obbligatori data set; both constructors name the table
' through the base class, then assign identical database, year, schema, update-order and program
' values.
Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Friend Sub New()
            MyBase.New("760_029")
            ' InitClass runs after the base constructor has named the table and before the
            ' settings below are assigned.
            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 2
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As System.Data.DataTable)
            ' The base constructor receives only the name of the given table.
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 2
            ProgramNs = "lannodor"
        End Sub

    End Class

End Class
