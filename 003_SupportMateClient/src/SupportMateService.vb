' The service reference to the SupportMate service: its contract as the client sees it, and the
' proxy that calls it at the endpoint in App.config.
Imports SupportMateEntities

Namespace SupportMateService

    <ServiceContract(ConfigurationName:="SupportMateService.IService")>
    Public Interface IService

        <OperationContract()>
        Function GetAllMISproBlems() As SupportDeskDataSet

        <OperationContract()>
        Function SaveAllMISproBlems(ByVal ds As SupportDeskDataSet) As Boolean

    End Interface

    Public Class ServiceClient
        Inherits ClientBase(Of IService)
        Implements IService

        Public Sub New()
            MyBase.New()
        End Sub

        Public Function GetAllMISproBlems() As SupportDeskDataSet Implements IService.GetAllMISproBlems
            Return Channel.GetAllMISproBlems()
        End Function

        Public Function SaveAllMISproBlems(ByVal ds As SupportDeskDataSet) As Boolean Implements IService.SaveAllMISproBlems
            Return Channel.SaveAllMISproBlems(ds)
        End Function
    End Class

End Namespace
