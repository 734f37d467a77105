' Constructors for the nested data table of table 760_199, each setting the same database name,
' year, empty schema, update order 0 and program namespace.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
	Inherits DataSetBase

    Partial Public Class _760_199DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
#Region "Dichiarazioni"

#End Region
#Region " New, InitClass "
        ''' <summary>
        ''' Uses the fixed table name and runs InitClass before these settings are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_199")
            Call InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes the name of the given table and does not call InitClass.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
#End Region

    End Class

End Class
