Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_032
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Partial Public Class _760_032DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable
		
		Friend Sub New()
			MyBase.New("760_032")
			Me.InitClass
      NomeDatabase = "TELROTRO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub
		
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
      NomeDatabase = "TELROTRO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub
		
	End Class
	
End Class
