' Stand-in for the Bridator framework's DbConfig and ComboProgram, which can't be had: the
' host's configuration, holding the combo definitions each program registers by name.
Namespace Bridator.Framework.Base.Serv_DefBase

    Public Class DbConfig
        Public ReadOnly Property Combo As New Dictionary(Of String, ComboProgram)
    End Class

    Public Class ComboProgram
    End Class

End Namespace
