' Starts the help-desk stand-in at the addresses of its config file and serves until stopped.
Module Program
    Sub Main()
        Using host As New ServiceHost(New HelpDeskService())
            host.Open()
            For Each endpoint As Description.ServiceEndpoint In host.Description.Endpoints
                Console.WriteLine("Help-desk stand-in listening on {0} ({1})", endpoint.Address, endpoint.Contract.Name)
            Next
            Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End Using
    End Sub
End Module
