' Sets up the BIL_005 table type, and both constructors give it the same fixed settings for
' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_005DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("BIL_005")
            'InitClass
            InitClass()
            NomeDatabase = "BNSTUDIO"
            YearForDbUnico = "0000"
            Schema = ""
            OrdineAggiornamento = 1
            ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' Names the table after the passed table instead of BIL_005 and does not call InitClass,
        ''' so only the settings below are applied.
        ''' </summary>
        Friend Sub New(table As System.Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO"
            YearForDbUnico = "0000"
            Schema = ""
            OrdineAggiornamento = 1
            ProgramNs = "lannodor"
        End Sub
        
    End Class
    
End Class
