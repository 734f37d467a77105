' Defines the data table for table 760_032 inside the partial dataset; both constructors bind it
' to the same database, year, empty schema, update order and program namespace.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

#Region " Classi di settore "
    Partial Public Class _760_032DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Friend Sub New()
            MyBase.New("760_032")

            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 3
            ProgramNs = "lannodor"
        End Sub


        Friend Sub New(ByVal table As DataTable)
            ' The table name comes from the passed table instead of the fixed 760_032, and unlike
            ' the parameterless constructor this one does not call InitClass.
            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 3
            ProgramNs = "lannodor"
        End Sub

    End Class
#End Region

End Class
