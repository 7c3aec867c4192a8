' Hosts the SupportMate service at the address and binding in App.config until the process ends.
Module Program
    Sub Main()
        Dim host As New ServiceHost(GetType(Service))
        host.Open()
        For Each endpoint In host.Description.Endpoints
            Console.WriteLine("SupportMate service listening at " & endpoint.Address.ToString())
        Next
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
