' Supplies the two Friend constructors of the X802RFSoc table nested in dsTmpTraSC; each sets
' NomeDatabase and OrdineAggiornamento to the same values.
Imports System.Data.SqlClient
Imports System.Xml.Serialization

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X802RFSocDataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Only this constructor calls InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X802RFSoc")
            InitClass()
            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Only the given table's TableName is used; InitClass is not called, and a Nothing
        ''' argument throws NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0
        End Sub

    End Class

End Class
