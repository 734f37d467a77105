' Builds the typed table "760_355" inside a partial dataset class, with both constructors setting
' the same fixed database name, year, empty schema, update order 0 and program namespace.
Option Strict Off
Option Explicit On

Imports System.Collections
Imports System.Data
Imports System.Xml.Serialization


Partial Public Class ds760_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_355DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        Friend Sub New()
            MyBase.New("760_355")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' Only the name comes from the given table. Unlike the parameterless constructor,
            ' InitClass is not called here before the same metadata values are assigned.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

    End Class

End Class
