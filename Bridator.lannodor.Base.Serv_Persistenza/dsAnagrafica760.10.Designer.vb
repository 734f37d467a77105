Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica760
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("760_088")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = CType(1,Short)
            Me.ProgramNs = "lannodor"
        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = CType(1,Short)
            Me.ProgramNs = "lannodor"
        End Sub
        
    End Class
    
End Class
