#If NETFRAMEWORK Then

' The configuration constructors of both parts, which read this project's App.config (net48 only).
Public Class ConfigurationTests

    ''' <summary>
    ''' Endpoint address that App.config is expected to hold. The constructors that take no address,
    ''' or only an endpoint name, read it from the configuration.
    ''' </summary>
    Private Const Address As String = "http://localhost:8080/ReportServer/ReportService2005.asmx"

    <Fact>
    Public Sub ConfigurationConstructorsBindToTheConfiguredEndpoint()
        ' Each array holds one part's four configuration-reading constructors in a fixed order:
        ' default, endpoint name, name plus string address, and name plus EndpointAddress. The
        ' loop below depends on that order.
        Dim first As Object() = {New PDF_OCR.ServiceReference1.ReportingService2005SoapClient(),
            New PDF_OCR.ServiceReference1.ReportingService2005SoapClient("ReportingService2005Soap"),
            New PDF_OCR.ServiceReference1.ReportingService2005SoapClient("ReportingService2005Soap", "http://localhost:9/a.asmx"),
            New PDF_OCR.ServiceReference1.ReportingService2005SoapClient("ReportingService2005Soap", New EndpointAddress("http://localhost:9/a.asmx"))}
        Dim second As Object() = {New WindowsApplication2.rs.ReportingService2005SoapClient(),
            New WindowsApplication2.rs.ReportingService2005SoapClient("rsReportingService2005Soap"),
            New WindowsApplication2.rs.ReportingService2005SoapClient("rsReportingService2005Soap", "http://localhost:9/a.asmx"),
            New WindowsApplication2.rs.ReportingService2005SoapClient("rsReportingService2005Soap", New EndpointAddress("http://localhost:9/a.asmx"))}
        For Each clients In {first, second}
            For i = 0 To 3
                Dim endpoint As Description.ServiceEndpoint = clients(i).Endpoint
                ' Indexes 0 and 1 keep the configured address, and indexes 2 and 3 take the
                ' address passed in. Only the address is overridden, so the binding limits checked
                ' next still come from configuration, with 1048576 bytes being 1024 × 1024.
                Assert.Equal(If(i < 2, Address, "http://localhost:9/a.asmx"), endpoint.Address.Uri.ToString())
                Dim binding = Assert.IsType(Of BasicHttpBinding)(endpoint.Binding)
                Assert.Equal(1048576L, binding.MaxReceivedMessageSize)
                Assert.Equal(TimeSpan.FromSeconds(30), binding.SendTimeout)
            Next
        Next
        ' Late-bound read of the contract's configuration name, which differs between the two
        ' parts' generated namespaces.
        Assert.Equal("ServiceReference1.ReportingService2005Soap", CType(first(0), Object).Endpoint.Contract.ConfigurationName)
        Assert.Equal("rs.ReportingService2005Soap", CType(second(0), Object).Endpoint.Contract.ConfigurationName)
    End Sub

    <Fact>
    Public Sub AnEndpointNameThatTheConfigurationLacksThrows()
        ' An endpoint name that is absent from the configuration makes construction throw, whether
        ' or not an explicit address is also given.
        Assert.Throws(Of InvalidOperationException)(Function() New PDF_OCR.ServiceReference1.ReportingService2005SoapClient("Missing"))
        Assert.Throws(Of InvalidOperationException)(Function() New WindowsApplication2.rs.ReportingService2005SoapClient("Missing", Address))
    End Sub
End Class
#End If
