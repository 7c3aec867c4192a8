<ServiceContract()>
Public Interface IService

    <OperationContract()>
    Function GetAllMISproBlems() As SupportDeskDataSet

    <OperationContract()>
    Function SaveAllMISproBlems(ByVal ds As SupportDeskDataSet) As Boolean

End Interface
