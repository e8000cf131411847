Option Strict On
Option Explicit On



''' <summary>
''' Request wrapper for the DeleteSubscription operation. With IsWrapped, the body members
''' travel inside an element named DeleteSubscription in this namespace. The name and namespace
''' must match the service's contract exactly, or the service will not recognise the body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSubscription", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DeleteSubscriptionRequest
    
    ''' <summary>
    ''' Sent as a SOAP header, not inside the body wrapper. Leaving it Nothing adds no header to
    ''' the request.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    ''' <summary>
    ''' Order fixes this member's position inside the wrapper element. Keep this order if more
    ''' body members are added.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public SubscriptionID As String
    
    ''' <summary>
    ''' Parameterless constructor so the serializer can create the instance before it fills the
    ''' fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the references as given and does no checks, so a Nothing SubscriptionID is passed
    ''' on unchanged.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal SubscriptionID As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.SubscriptionID = SubscriptionID
    End Sub
End Class

''' <summary>
''' Has no body members, so the wrapper element stays empty and the header is the only data
''' returned.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSubscriptionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DeleteSubscriptionResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

''' <summary>
''' If the reply has no ServerInfoHeader header or no ExtensionParameters element, that field is
''' left Nothing. Callers should test for Nothing before use.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetExtensionSettingsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetExtensionSettingsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Holds the elements of the array in the order the service returned them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ExtensionParameters() As ExtensionParameter
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ExtensionParameters() As ExtensionParameter)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.ExtensionParameters = ExtensionParameters
    End Sub
End Class

''' <summary>
''' Tasks is left Nothing when the reply has no matching element, so test for Nothing before
''' iterating.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListTasksResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListTasksResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Tasks() As Task
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Tasks() As Task)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Tasks = Tasks
    End Sub
End Class

''' <summary>
''' Carries only the header. Success is shown by the reply arriving with no fault, not by any
''' body field.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateRoleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateRoleResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

''' <summary>
''' Like CreateRoleResponse, it has only the header and an empty wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteRoleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DeleteRoleResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class
