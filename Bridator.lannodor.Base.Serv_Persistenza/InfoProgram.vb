Imports Bridator.Framework.Base

Public Class InfoProgram

    Public Sub LoadTablesArchivi(ByVal objDbConfig As Serv_DefBase.DbConfig)

    End Sub

    Public Sub LoadComboDefinitions(ByVal objDbConfig As Serv_DefBase.DbConfig)
        'Verifica se ci sono Combo Settati dall'Utente
        If objDbConfig.Combo.ContainsKey("lannodor") Then
        Else
            'Se non ci sono informazioni combo inserite dal Programmatore, registra un nuovo ComboProgram
            Dim o As New Serv_DefBase.ComboProgram
            ' Adding only when "lannodor" is absent leaves any existing entry untouched, so repeated
            ' calls change nothing.
            objDbConfig.Combo.Add("lannodor", o)
        End If

    End Sub
End Class
