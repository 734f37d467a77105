' Stand-in for the Bridator framework's DataSetBase, which can't be had: a plain DataSet with
' the constructors the data sets call.
Namespace Bridator.Framework.Base.Serv_DefBase

    <Serializable()>
    Public Class DataSetBase
        Inherits DataSet

        Public Sub New()
            MyBase.New()
        End Sub

        ' The data set that calls this reads its schema and rows from info itself, so the base
        ' builds none of its own.
        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, False)
        End Sub
    End Class

End Namespace
