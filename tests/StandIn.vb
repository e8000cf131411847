#If Not NETFRAMEWORK Then
' Starts the stand-in report server on a free localhost port for each test, and makes either part's client of it.
Public MustInherit Class StandIn
    Implements IDisposable

    Protected ReadOnly Server As ReportServer.ReportServer

    ''' <summary>
    ''' Theory data for every MemberData(NameOf(Parts)) test, so each test runs once with the part 1
    ''' client and once with the part 2 client.
    ''' </summary>
    Public Shared ReadOnly Parts As New TheoryData(Of Integer) From {1, 2}

    Protected Sub New()
        ' Binding a listener to port 0 makes the OS pick a free port. The listener is stopped
        ' before ReportServer binds that port.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Server = New ReportServer.ReportServer(port)
        Server.Start()
    End Sub

    ''' <summary>
    ''' Both parts get the same binding and server address. Returning Object lets the tests call
    ''' either generated client late-bound.
    ''' </summary>
    Protected Function Client(ByVal part As Integer) As Object
        Dim binding As New BasicHttpBinding() With {.MaxReceivedMessageSize = 1048576}
        Dim address As New EndpointAddress(Server.Url)
        If part = 1 Then Return New PDF_OCR.ServiceReference1.ReportingService2005SoapClient(binding, address)
        Return New WindowsApplication2.rs.ReportingService2005SoapClient(binding, address)
    End Function

    Protected Shared Function Bytes(ByVal value As String) As Byte()
        Return Text.Encoding.UTF8.GetBytes(value)
    End Function

    Protected Shared Function Paths(ByVal items As CatalogItem()) As String()
        Return items.Select(Function(i) i.Path).ToArray()
    End Function

    ''' <summary>
    ''' xUnit creates a new test-class instance for each test and disposes it afterwards, so every
    ''' test gets its own server and state.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Stop()
    End Sub
End Class
#End If
