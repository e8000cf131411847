' Creates the folder named on the command line under / through the first part's client, then lists /
' recursively through the second part's; both clients are made from App.config.
Module Program
    Sub Main(ByVal args As String())
        Dim first As New PDF_OCR.ServiceReference1.ReportingService2005SoapClient()
        first.CreateFolder(Nothing, args(0), "/", Nothing)
        Dim second As New WindowsApplication2.rs.ReportingService2005SoapClient()
        Dim items As WindowsApplication2.rs.CatalogItem() = Nothing
        second.ListChildren("/", True, items)
        For Each item In items
            Console.WriteLine(item.Path & vbTab & item.Type.ToString())
        Next
    End Sub
End Module
