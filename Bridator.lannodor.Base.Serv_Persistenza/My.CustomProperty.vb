Namespace My

    ''' <summary>
    ''' A named value set on a typed property, e.g. SizeForType "18.2" on an amount column.
    ''' </summary>
    <AttributeUsage(AttributeTargets.Property)>
    Public Class CustomProperty
        Inherits Attribute

        Private strName As String
        Private strValue As String

        Public Sub New(ByVal Name As String, ByVal Value As String)
            strName = Name
            strValue = Value
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return strName
            End Get
        End Property

        Public ReadOnly Property Value() As String
            Get
                Return strValue
            End Get
        End Property

    End Class

End Namespace
