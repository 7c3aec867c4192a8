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
            Return WithoutSynchronizationContext(Function() Channel.GetAllMISproBlems())
        End Function

        Public Function SaveAllMISproBlems(ByVal ds As SupportDeskDataSet) As Boolean Implements IService.SaveAllMISproBlems
            Return WithoutSynchronizationContext(Function() Channel.SaveAllMISproBlems(ds))
        End Function

        ' Mono's HTTP transport carries on its work on the caller's synchronization context: a call
        ' from the form's thread, which blocks that thread, would otherwise wait on itself.
        Private Shared Function WithoutSynchronizationContext(Of T)(ByVal operation As Func(Of T)) As T
            Dim context = Threading.SynchronizationContext.Current
            Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
            Try
                Return operation()
            Finally
                Threading.SynchronizationContext.SetSynchronizationContext(context)
            End Try
        End Function
    End Class

End Namespace
