' Builds the data table for dataset ds760_040 through two constructors, which name the table and
' give it the same database, year, empty schema, update order and program namespace settings.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_040
    Inherits DataSetBase

    #Region " Classe DataTable "
    Partial Public Class _760_040DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        #Region " Costruttori "
        Friend Sub New()
            MyBase.New("760_040")
            Me.InitClass()
            ' These five settings are repeated in the other constructor, so a change here must be
            ' made in both.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table and, unlike the constructor above, does not call
        ''' InitClass.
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
    #End Region

End Class
