' Both constructors give the 760_072 table the same fixed settings: database name, year, an empty
' schema, update order zero and the program namespace.
Imports System.Data
Imports System.Collections
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase
    Partial Public Class _760_072DataTable
        Inherits DataTableBase
        Implements IEnumerable
        Friend Sub New()
            MyBase.New("760_072")
            Me.InitClass()
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub
        ''' <summary>
        ''' Only the given table's name is used, and unlike the parameterless constructor this one
        ''' does not call InitClass.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub
    End Class

End Class
