' Stand-in for the Bridator framework's DataTableBase, which can't be had: a DataTable that
' carries the database facts every typed table sets.
Namespace Bridator.Framework.Base.Serv_DefBase

    Public Class DataTableBase
        Inherits DataTable

        Public Property NomeDatabase As String
        Public Property YearForDbUnico As String
        Public Property Schema As String
        Public Property OrdineAggiornamento As Integer
        Public Property ProgramNs As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal tableName As String)
            MyBase.New(tableName)
        End Sub
    End Class

End Namespace
