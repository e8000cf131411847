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
        ' Me. is required because the parameter has the same name as the field. VB names are
        ' case-insensitive, so a bare BatchHeader = BatchHeader would assign the parameter to
        ' itself and leave the field Nothing.
        Me.BatchHeader = BatchHeader
        ' The ID goes into the body as the only child of the DeleteSubscription wrapper. The
        ' header set on the line before travels separately, in the SOAP header block.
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
    
    ''' <summary>
    ''' The header element is matched by this field's name and the attribute's namespace. Renaming
    ''' the field changes which reply header is read into it, even though nothing else in the class
    ''' changes.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' An empty instance starts with ServerInfoHeader as Nothing, so code must not assume the
    ''' header exists just because the object does.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the only field in one step. The ServerInfoHeader object is kept by reference, so later
    ''' edits to that object show through this instance.
    ''' </summary>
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
    
    ''' <summary>
    ''' Unlike ExtensionParameters, this value comes from the SOAP header block of the reply, not
    ''' from inside the GetExtensionSettingsResponse wrapper element. The two fields are filled
    ''' independently.
    ''' </summary>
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
    
    ''' <summary>
    ''' Nothing is accepted for either parameter. A Nothing array is stored as Nothing and is not
    ''' turned into an empty array, so code reading ExtensionParameters must handle both an empty
    ''' array and Nothing.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ExtensionParameters() As ExtensionParameter)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        ' The array is stored by reference, so this object and the caller share it. Changing an
        ' element through either one is seen by both.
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
    
    ''' <summary>
    ''' The header block and the body fill their fields independently, so ServerInfoHeader and Tasks
    ''' are checked one at a time and neither implies the other.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' The field name Tasks is also the element name inside the ListTasksResponse wrapper. Renaming
    ''' the field in code makes the reader look for a different element, and Tasks then stays
    ''' Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Tasks() As Task
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns both fields in parameter order. It neither copies the Tasks array nor checks its
    ''' elements, so any Nothing entries inside the array are stored as given.
    ''' </summary>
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
    
    ''' <summary>
    ''' With ServerInfoHeader as its only member, this class holds nothing from the body. Its
    ''' purpose is to give the CreateRole reply a typed shape under its own wrapper name,
    ''' CreateRoleResponse.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Public parameterless constructor, so an instance can be created before any field is known.
    ''' The header field stays Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the single header field. There are no checks, so a Nothing argument is stored and
    ''' later read back as Nothing.
    ''' </summary>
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
    
    ''' <summary>
    ''' Read from the header block of the DeleteRole reply. The element must be named
    ''' ServerInfoHeader, like the field, and sit in the attribute's namespace.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Creates the reply with no header. This is the state an instance is in before anything from
    ''' the message has been assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given header reference as is. The object is not copied, so it is shared with the
    ''' caller.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="SetRolePropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class SetRolePropertiesResponse
    
    ''' <summary>
    ''' The server's reply carries this header outside the body. If its namespace differs from
    ''' the reply's, the field stays Nothing.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As WindowsApplication2.rs.ServerInfoHeader
    
    ''' <summary>
    ''' The serializer needs this parameterless constructor to build the reply before filling
    ''' its fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds the reply with its header already set. Assignment of a class reference in VB does not
    ''' clone the object, so the caller and this instance share one ServerInfoHeader.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As WindowsApplication2.rs.ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="GetSystemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class GetSystemPoliciesResponse
    
    ''' <summary>
    ''' In this reply the header sits beside the Policies body member. The two come from different
    ''' parts of the message, so each can be present without the other.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As WindowsApplication2.rs.ServerInfoHeader
    
    ''' <summary>
    ''' Order 0 fixes where this element sits in the wrapper. Any new body member needs a
    ''' distinct order that fits the service's element sequence.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Policies() As WindowsApplication2.rs.Policy
    
    ''' <summary>
    ''' Leaves both fields Nothing. Policies in particular is Nothing here, not an empty array,
    ''' until something assigns it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The array is stored by reference, so later changes to the caller's array show through
    ''' here.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As WindowsApplication2.rs.ServerInfoHeader, ByVal Policies() As WindowsApplication2.rs.Policy)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Policies = Policies
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="InheritParentSecurity", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class InheritParentSecurityRequest
    
    ''' <summary>
    ''' The batch header goes in the SOAP header, not the body, and is read only if its element
    ''' sits in this exact namespace.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As WindowsApplication2.rs.BatchHeader
    
    ''' <summary>
    ''' The request's wrapper element is named InheritParentSecurity, not after this class, and
    ''' the service matches it by that name and namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Item As String
    
    ''' <summary>
    ''' The serializer needs this parameterless constructor when it reads the message.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' BatchHeader may be Nothing, and then no batch header is written.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As WindowsApplication2.rs.BatchHeader, ByVal Item As String)
        MyBase.New
        ' Me. separates the field from the parameter of the same name. The batch header and the
        ' Item string are stored exactly as passed, Nothing included.
        Me.BatchHeader = BatchHeader
        ' Item is the body member at Order 0 and the only one in this request. The string is
        ' written as element text, so characters such as & or < are escaped by the XML writer and
        ' not by the caller.
        Me.Item = Item
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="InheritParentSecurityResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class InheritParentSecurityResponse
    
    ''' <summary>
    ''' This reply has no body members; success is shown only by the reply arriving without a
    ''' fault.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As WindowsApplication2.rs.ServerInfoHeader
    
    ''' <summary>
    ''' Parameterless constructor; ServerInfoHeader stays Nothing until it is assigned from the
    ''' header block or by code.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a reply be built with its header in place. The reference is stored unchanged.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As WindowsApplication2.rs.ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="LogonUserResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class LogonUserResponse
    
    ''' <summary>
    ''' The logon reply has no body members, so its wrapper element is empty and only this
    ''' header carries data.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As WindowsApplication2.rs.ServerInfoHeader
    
    ''' <summary>
    ''' Creates the logon reply with no header yet; the wrapper has no body members for anything
    ''' else to fill.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the only field the class has. No other state exists on LogonUserResponse.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As WindowsApplication2.rs.ServerInfoHeader)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="GetModelDefinitionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class GetModelDefinitionResponse
    
    ''' <summary>
    ''' The definition bytes and this header travel in different parts of the reply, so either can
    ''' be present without the other.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As WindowsApplication2.rs.ServerInfoHeader
    
    ''' <summary>
    ''' The byte array travels as base64 text inside the XML body, so every 3 bytes become 4
    ''' characters; a 300-byte definition is sent as 400 characters.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Definition() As Byte
    
    ''' <summary>
    ''' Leaves Definition as Nothing, not an empty byte array, until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The definition array is kept by reference, not copied.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As WindowsApplication2.rs.ServerInfoHeader, ByVal Definition() As Byte)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Definition = Definition
    End Sub
End Class

''' <summary>
''' With no fields, the request body is just an empty ListSecureMethods element in the service's
''' namespace. The operation is told apart only by that element's name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListSecureMethods", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListSecureMethodsRequest
    
    ''' <summary>
    ''' The only constructor, because the request carries no data to pass in.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Reply to ListSecureMethods: the header plus one array of strings inside the
''' ListSecureMethodsResponse wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListSecureMethodsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListSecureMethodsResponse
    
    ''' <summary>
    ''' Comes from the header block, separate from the string array in the body.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Each string of the array becomes its own child element inside the ListSecureMethodsResult
    ''' element, in array order. Code reading it should treat Nothing and an empty array alike as no
    ''' entries.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ListSecureMethodsResult() As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both references unchanged. The string array is shared with the caller, not copied.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ListSecureMethodsResult() As String)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.ListSecureMethodsResult = ListSecureMethodsResult
    End Sub
End Class

''' <summary>
''' CreateBatch sends no BatchHeader and no body members. The later batch requests, CancelBatch and
''' ExecuteBatch, carry only a BatchHeader, which is where a batch identifier goes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateBatch", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateBatchRequest
    
    ''' <summary>
    ''' The request has no fields to fill, so this is its only constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Reply to CreateBatch: BatchID arrives in the body, while ServerInfoHeader comes from the header
''' block.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateBatchResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateBatchResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' This string shares its name with BatchHeader.BatchID, the single field of the header that
    ''' CancelBatch, ExecuteBatch and many other requests in this file carry.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public BatchID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the header and the ID as passed. An empty string and Nothing are kept distinct, since
    ''' no normalisation happens here.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal BatchID As String)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.BatchID = BatchID
    End Sub
End Class

''' <summary>
''' CancelBatch has no body members, so its only data is the BatchHeader. If that header is Nothing,
''' nothing in the request carries a batch identifier.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CancelBatch", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CancelBatchRequest
    
    ''' <summary>
    ''' Sent as a SOAP header named BatchHeader. Its BatchID string is the only value this request
    ''' carries.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single header field; there is no body member to set.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader)
        MyBase.New
        Me.BatchHeader = BatchHeader
    End Sub
End Class

''' <summary>
''' The reply body is empty; the header is its only content.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CancelBatchResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CancelBatchResponse
    
    ''' <summary>
    ''' Read from the header block of the CancelBatch reply.
    ''' </summary>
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
''' ExecuteBatch, like CancelBatch, carries data only in its BatchHeader and sends an empty
''' ExecuteBatch wrapper as the body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteBatch", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ExecuteBatchRequest
    
    ''' <summary>
    ''' The header is the only carrier of the batch identifier for this call; with it Nothing, the
    ''' request has no data at all.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the header reference as given.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader)
        MyBase.New
        Me.BatchHeader = BatchHeader
    End Sub
End Class

''' <summary>
''' Only a header comes back; the ExecuteBatchResponse wrapper element is empty.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteBatchResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ExecuteBatchResponse
    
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
''' Unlike most requests here, GetSystemProperties sends no header at all. Its single body member is
''' the Properties array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSystemProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetSystemPropertiesRequest
    
    ''' <summary>
    ''' Each [Property] entry is written with its Name and Value fields. Because [Property] names
    ''' SearchCondition in its XmlInclude list, a SearchCondition placed in this array is written
    ''' with an xsi:type marking the derived class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Properties() As [Property]
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference. Changes the caller makes to that array before the request is
    ''' written are seen in what is sent.
    ''' </summary>
    Public Sub New(ByVal Properties() As [Property])
        MyBase.New
        Me.Properties = Properties
    End Sub
End Class

''' <summary>
''' Reply for GetSystemProperties: ServerInfoHeader from the header block and Values from the body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSystemPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetSystemPropertiesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Values uses the same [Property] type as the request's Properties, so reply entries have the
    ''' same Name and Value shape as the entries that were asked for.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Values() As [Property]
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both references unchanged; neither is copied.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Values() As [Property])
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Values = Values
    End Sub
End Class

''' <summary>
''' SetSystemProperties sends only a body. It has no BatchHeader field, unlike SetPropertiesRequest
''' further down.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetSystemProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetSystemPropertiesRequest
    
    ''' <summary>
    ''' Entries are written as child elements in array order, each with its Name and Value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Properties() As [Property]
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's array, not a copy.
    ''' </summary>
    Public Sub New(ByVal Properties() As [Property])
        MyBase.New
        Me.Properties = Properties
    End Sub
End Class

''' <summary>
''' The SetSystemPropertiesResponse wrapper is empty; ServerInfoHeader is the only value read from
''' the reply.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetSystemPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetSystemPropertiesResponse
    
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
''' DeleteItem carries a BatchHeader in the header block and the Item string as its single body
''' member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteItem", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DeleteItemRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    ''' <summary>
    ''' The element is named Item after this field. The string is written as element text, so markup
    ''' characters in it are escaped by the XML writer.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Item As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns in parameter order: header, then Item. Both are references stored unchanged.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Item As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Item = Item
    End Sub
End Class

''' <summary>
''' Reply to DeleteItem: only the header, with an empty wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteItemResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DeleteItemResponse
    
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
''' MoveItem has two body members. Order 0 and Order 1 put Item before Target inside the MoveItem
''' wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="MoveItem", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class MoveItemRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Item As String
    
    ''' <summary>
    ''' Order 1 puts Target after Item. Swapping the two Order values would swap the element
    ''' sequence in the message while the element names stay the same.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Target As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters come as header, Item, Target, matching the Order values. Both strings have the
    ''' same type, so passing them the wrong way round compiles without any warning.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal Target As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Item = Item
        Me.Target = Target
    End Sub
End Class

''' <summary>
''' The MoveItem reply carries only ServerInfoHeader; its wrapper has no children.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="MoveItemResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class MoveItemResponse
    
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
''' ListChildren sends no header. Item and Recursive are its two body members, in that order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListChildren", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListChildrenRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Item As String
    
    ''' <summary>
    ''' A Boolean cannot be Nothing and has no Specified partner here, so this element is always
    ''' written. A request built with the parameterless constructor sends False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Recursive As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Recursive is copied as a value; Item is stored as the given string reference.
    ''' </summary>
    Public Sub New(ByVal Item As String, ByVal Recursive As Boolean)
        MyBase.New
        Me.Item = Item
        Me.Recursive = Recursive
    End Sub
End Class

''' <summary>
''' Reply to ListChildren: the header plus the CatalogItems array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListChildrenResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListChildrenResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Each entry is a CatalogItem. Its CreationDate, ExecutionDate, Hidden, ModifiedDate and Size
    ''' hold values from the reply only when the matching Specified flag is True after reading.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public CatalogItems() As CatalogItem
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both references; the CatalogItem array is not copied.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal CatalogItems() As CatalogItem)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.CatalogItems = CatalogItems
    End Sub
End Class

''' <summary>
''' ListDependentItems has one body member and no header, like GetItemType and GetItemDataSources.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListDependentItems", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListDependentItemsRequest
    
    ''' <summary>
    ''' Written as the Item element inside the ListDependentItems wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Item As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Item As String)
        MyBase.New
        Me.Item = Item
    End Sub
End Class

''' <summary>
''' Same shape as ListChildrenResponse, a header plus a CatalogItems array, but under the
''' ListDependentItemsResponse wrapper name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListDependentItemsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListDependentItemsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' The field name must stay CatalogItems because it is the element name looked up in the reply
    ''' body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public CatalogItems() As CatalogItem
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal CatalogItems() As CatalogItem)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.CatalogItems = CatalogItems
    End Sub
End Class

''' <summary>
''' GetProperties is the one request here that carries an ItemNamespaceHeader rather than a
''' BatchHeader. That header holds one ItemNamespaceEnum value, PathBased or GUIDBased.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetPropertiesRequest
    
    ''' <summary>
    ''' ItemNamespaceHeader.ItemNamespace is an enum with no Specified partner, so it is always
    ''' written when the header is sent. A new ItemNamespaceHeader sends PathBased, the first
    ''' member, unless changed.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ItemNamespaceHeader As ItemNamespaceHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Item As String
    
    ''' <summary>
    ''' Order 1 places Properties after Item in the GetProperties wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Properties() As [Property]
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes the header first, then Item, then Properties. All three are stored as references
    ''' without checks.
    ''' </summary>
    Public Sub New(ByVal ItemNamespaceHeader As ItemNamespaceHeader, ByVal Item As String, ByVal Properties() As [Property])
        MyBase.New
        Me.ItemNamespaceHeader = ItemNamespaceHeader
        Me.Item = Item
        Me.Properties = Properties
    End Sub
End Class

''' <summary>
''' Reply to GetProperties: header plus the Values array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetPropertiesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Values is Nothing in a fresh instance and is filled only from the reply body, not from the
    ''' header block.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Values() As [Property]
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Values() As [Property])
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Values = Values
    End Sub
End Class

''' <summary>
''' SetProperties pairs a BatchHeader with Item and Properties body members.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetPropertiesRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Item As String
    
    ''' <summary>
    ''' Each [Property] entry goes out with Name and Value as child elements. A Nothing string field
    ''' is left out of its entry rather than sent as empty text, which is the XmlSerializer default
    ''' for reference-type fields.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Properties() As [Property]
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments are stored as given, in the order header, Item, Properties.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal Properties() As [Property])
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Item = Item
        Me.Properties = Properties
    End Sub
End Class

''' <summary>
''' The reply wrapper is empty; ServerInfoHeader is the only field filled.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetPropertiesResponse
    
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
''' GetItemType has a single body member and no header.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemType", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetItemTypeRequest
    
    ''' <summary>
    ''' The item string travels as the text of the Item element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Item As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Item As String)
        MyBase.New
        Me.Item = Item
    End Sub
End Class

''' <summary>
''' Reply to GetItemType: header plus one [Type] value.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemTypeResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetItemTypeResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' [Type] is bracketed because Type is a VB keyword; the element name is plain Type. An enum
    ''' always holds some value, so a fresh instance reads as Unknown, the first ItemTypeEnum
    ''' member, until it is filled.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public [Type] As ItemTypeEnum
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The enum argument is copied as a value; the header is stored by reference.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal [Type] As ItemTypeEnum)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.[Type] = [Type]
    End Sub
End Class

''' <summary>
''' CreateFolder carries a BatchHeader and three body members, Folder, Parent and Properties, at
''' Order 0, 1 and 2.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateFolder", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateFolderRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Folder As String
    
    ''' <summary>
    ''' Parent is written right after Folder. Both are strings, so a caller who swaps them gets no
    ''' compile error and the service receives the values under the wrong names.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Parent As String
    
    ''' <summary>
    ''' Properties comes last in the wrapper, at Order 2; a new body member between Parent and
    ''' Properties would need the later Order values renumbered.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Properties() As [Property]
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the Order values. The two consecutive String parameters, Folder and
    ''' Parent, cannot be told apart by the compiler.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Folder As String, ByVal Parent As String, ByVal Properties() As [Property])
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Folder = Folder
        Me.Parent = Parent
        Me.Properties = Properties
    End Sub
End Class

''' <summary>
''' Reply to CreateFolder: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateFolderResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateFolderResponse
    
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
''' CreateReport sends five body members at Order 0 to 4: Report, Parent, Overwrite, Definition and
''' Properties, with a BatchHeader in the header block.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateReport", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateReportRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Parent As String
    
    ''' <summary>
    ''' Overwrite is a Boolean with no Specified partner, so it is always sent. The parameterless
    ''' constructor leaves it False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Overwrite As Boolean
    
    ''' <summary>
    ''' Definition goes out as base64 text. Ten bytes become 16 characters, since each started group
    ''' of 3 bytes takes 4 characters and the last group of one byte is padded with two = signs.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Definition() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=4)>  _
    Public Properties() As [Property]
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Six parameters matching the fields. Definition is kept by reference, so changing the byte
    ''' array after construction and before sending changes what is sent.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition() As Byte, ByVal Properties() As [Property])
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
        Me.Parent = Parent
        Me.Overwrite = Overwrite
        Me.Definition = Definition
        Me.Properties = Properties
    End Sub
End Class

''' <summary>
''' Reply to CreateReport: header and a Warnings array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateReportResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateReportResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Warnings holds Warning entries whose five fields are all strings. Callers should treat
    ''' Nothing and an empty array alike as no warnings.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Warnings() As Warning
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Warnings() As Warning)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Warnings = Warnings
    End Sub
End Class

''' <summary>
''' GetReportDefinition: one body member, Report, and no header.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportDefinition", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetReportDefinitionRequest
    
    ''' <summary>
    ''' The report string is the text of the Report element in the GetReportDefinition wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Report As String)
        MyBase.New
        Me.Report = Report
    End Sub
End Class

''' <summary>
''' Reply to GetReportDefinition: header plus the definition bytes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportDefinitionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetReportDefinitionResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' The base64 text in the reply is decoded back to bytes on read. A 16-character value yields
    ''' 12 bytes with no padding, 11 with one = and 10 with two.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Definition() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the byte array by reference, not as a copy.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Definition() As Byte)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Definition = Definition
    End Sub
End Class

''' <summary>
''' SetReportDefinition: BatchHeader plus Report and Definition body members.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetReportDefinition", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetReportDefinitionRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    ''' <summary>
    ''' Order 1 puts the base64 Definition after Report. A 1000-byte definition is sent as 1336
    ''' characters: 334 groups of 4, the last group padded.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Definition() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores all three references; the byte array is shared with the caller.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Definition() As Byte)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
        Me.Definition = Definition
    End Sub
End Class

''' <summary>
''' Reply to SetReportDefinition: header and Warnings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetReportDefinitionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetReportDefinitionResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Warnings is the only body member of this reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Warnings() As Warning
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both references unchanged.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Warnings() As Warning)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Warnings = Warnings
    End Sub
End Class

''' <summary>
''' CreateResource has six body members at Order 0 to 5, the most of the create requests here:
''' Resource, Parent, Overwrite, Contents, MimeType and Properties.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateResource", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateResourceRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Resource As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Parent As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Overwrite As Boolean
    
    ''' <summary>
    ''' Contents is encoded as base64; 2048 bytes become 2732 characters, 683 groups of 4.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Contents() As Byte
    
    ''' <summary>
    ''' MimeType is a free string. Nothing in this class ties it to what Contents actually holds.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=4)>  _
    Public MimeType As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=5)>  _
    Public Properties() As [Property]
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Seven parameters in field order. Overwrite is copied as a value and the rest are stored as
    ''' references.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Resource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Contents() As Byte, ByVal MimeType As String, ByVal Properties() As [Property])
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Resource = Resource
        Me.Parent = Parent
        Me.Overwrite = Overwrite
        Me.Contents = Contents
        Me.MimeType = MimeType
        Me.Properties = Properties
    End Sub
End Class

''' <summary>
''' Reply to CreateResource: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateResourceResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateResourceResponse
    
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
''' SetResourceContents: BatchHeader plus Resource, Contents and MimeType at Order 0 to 2.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetResourceContents", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetResourceContentsRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Resource As String
    
    ''' <summary>
    ''' A 1-byte array becomes 4 characters, two of them = padding, so even tiny contents grow in
    ''' the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Contents() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public MimeType As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the four arguments as given; Contents shares the caller's array.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Resource As String, ByVal Contents() As Byte, ByVal MimeType As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Resource = Resource
        Me.Contents = Contents
        Me.MimeType = MimeType
    End Sub
End Class

''' <summary>
''' Reply to SetResourceContents: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetResourceContentsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetResourceContentsResponse
    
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
''' GetResourceContents: a single Resource body member and no header.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetResourceContents", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetResourceContentsRequest
    
    ''' <summary>
    ''' Sent as the Resource element's text.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Resource As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Resource As String)
        MyBase.New
        Me.Resource = Resource
    End Sub
End Class

''' <summary>
''' Reply to GetResourceContents: header, then Contents and MimeType from the body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetResourceContentsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetResourceContentsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Decoded from base64 text; Contents is Nothing in a fresh instance until filled.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Contents() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public MimeType As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores all three; Contents shares the array passed in.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Contents() As Byte, ByVal MimeType As String)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Contents = Contents
        Me.MimeType = MimeType
    End Sub
End Class

''' <summary>
''' GetReportParameters sends no header and five body members: Report, HistoryID, ForRendering,
''' Values and Credentials.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportParameters", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetReportParametersRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public HistoryID As String
    
    ''' <summary>
    ''' ForRendering is always written, since a Boolean cannot be Nothing and has no Specified
    ''' partner here. The default is False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public ForRendering As Boolean
    
    ''' <summary>
    ''' Values is typed ParameterValue, not the wider ParameterValueOrFieldReference used by
    ''' data-driven subscriptions, so a ParameterFieldReference cannot be placed in this array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
    Public Values() As ParameterValue
    
    ''' <summary>
    ''' Each DataSourceCredentials entry carries DataSourceName, UserName and Password as string
    ''' child elements, in that order of declaration.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=4)>  _
    Public Credentials() As DataSourceCredentials
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Five parameters matching Order 0 to 4. Report and HistoryID are both strings and can be
    ''' swapped without a compile error.
    ''' </summary>
    Public Sub New(ByVal Report As String, ByVal HistoryID As String, ByVal ForRendering As Boolean, ByVal Values() As ParameterValue, ByVal Credentials() As DataSourceCredentials)
        MyBase.New
        Me.Report = Report
        Me.HistoryID = HistoryID
        Me.ForRendering = ForRendering
        Me.Values = Values
        Me.Credentials = Credentials
    End Sub
End Class

''' <summary>
''' Reply to GetReportParameters: header plus a ReportParameter array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportParametersResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetReportParametersResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Each ReportParameter has many value-type fields with Specified partners. Only fields whose
    ''' flag is True after reading hold values from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Parameters() As ReportParameter
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both references.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Parameters() As ReportParameter)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Parameters = Parameters
    End Sub
End Class

''' <summary>
''' SetReportParameters: BatchHeader, then Report and Parameters.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetReportParameters", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetReportParametersRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    ''' <summary>
    ''' The same ReportParameter type as GetReportParametersResponse uses, so an array read from
    ''' that reply can be passed back here. Any field whose Specified partner is False is left out
    ''' of this request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Parameters() As ReportParameter
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores all references unchanged.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Parameters() As ReportParameter)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
        Me.Parameters = Parameters
    End Sub
End Class

''' <summary>
''' Reply to SetReportParameters: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetReportParametersResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetReportParametersResponse
    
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
''' CreateLinkedReport sends Report, Parent, Link and Properties at Order 0 to 3 under a
''' BatchHeader.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateLinkedReport", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateLinkedReportRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Parent As String
    
    ''' <summary>
    ''' Link is a third string beside Report and Parent. The element names keep them apart in the
    ''' message, but the constructor's positional String parameters do not.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Link As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
    Public Properties() As [Property]
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Five parameters; the three strings come in the order Report, Parent, Link.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Parent As String, ByVal Link As String, ByVal Properties() As [Property])
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
        Me.Parent = Parent
        Me.Link = Link
        Me.Properties = Properties
    End Sub
End Class

''' <summary>
''' Reply to CreateLinkedReport: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateLinkedReportResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateLinkedReportResponse
    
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
''' GetReportLink: one Report body member and no header.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportLink", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetReportLinkRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Report As String)
        MyBase.New
        Me.Report = Report
    End Sub
End Class

''' <summary>
''' Reply to GetReportLink: header plus the Link string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportLinkResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetReportLinkResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Link stays Nothing in a fresh instance; it is filled from the body as plain text.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Link As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Link As String)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Link = Link
    End Sub
End Class

''' <summary>
''' SetReportLink: BatchHeader with Report then Link.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetReportLink", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetReportLinkRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Link As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores header, Report and Link in that order.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal Link As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
        Me.Link = Link
    End Sub
End Class

''' <summary>
''' Reply to SetReportLink: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetReportLinkResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetReportLinkResponse
    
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
''' GetRenderResource: two strings, Format and DeviceInfo, with no header.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetRenderResource", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetRenderResourceRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Format As String
    
    ''' <summary>
    ''' DeviceInfo is a plain string. If it holds XML markup, the writer escapes it as text rather
    ''' than embedding it as child elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public DeviceInfo As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both strings are stored as given, Format first.
    ''' </summary>
    Public Sub New(ByVal Format As String, ByVal DeviceInfo As String)
        MyBase.New
        Me.Format = Format
        Me.DeviceInfo = DeviceInfo
    End Sub
End Class

''' <summary>
''' Reply to GetRenderResource: header, Result bytes and MimeType.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetRenderResourceResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetRenderResourceResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Result is decoded from base64 on read; 8 characters ending with one = decode to 5 bytes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Result() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public MimeType As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores all three references.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Result() As Byte, ByVal MimeType As String)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Result = Result
        Me.MimeType = MimeType
    End Sub
End Class

''' <summary>
''' SetExecutionOptions: BatchHeader with Report, ExecutionSetting and Item at Order 0 to 2.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetExecutionOptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetExecutionOptionsRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    ''' <summary>
    ''' An enum with no Specified partner is always written, by member name. A new request sends
    ''' Live, the first ExecutionSettingEnum member, unless changed.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ExecutionSetting As ExecutionSettingEnum
    
    ''' <summary>
    ''' Item is declared as the base ScheduleDefinitionOrReference with no element-name choice, so
    ''' it is written as an Item element whose xsi:type names the runtime class. The base class's
    ''' XmlInclude list lets NoSchedule, ScheduleReference or ScheduleDefinition be used.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Item As ScheduleDefinitionOrReference
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the enum by value and the schedule object by reference.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal ExecutionSetting As ExecutionSettingEnum, ByVal Item As ScheduleDefinitionOrReference)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
        Me.ExecutionSetting = ExecutionSetting
        Me.Item = Item
    End Sub
End Class

''' <summary>
''' Reply to SetExecutionOptions: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetExecutionOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetExecutionOptionsResponse
    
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
''' GetExecutionOptions: one Report body member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetExecutionOptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetExecutionOptionsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Report As String)
        MyBase.New
        Me.Report = Report
    End Sub
End Class

''' <summary>
''' Reply to GetExecutionOptions: header, ExecutionSetting and Item.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetExecutionOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetExecutionOptionsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ExecutionSetting As ExecutionSettingEnum
    
    ''' <summary>
    ''' The reader builds whichever class the xsi:type in the reply names, so code tests the runtime
    ''' type, for example TypeOf Item Is ScheduleReference, before using fields of a subclass.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Item As ScheduleDefinitionOrReference
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the values as given; ExecutionSetting is copied.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ExecutionSetting As ExecutionSettingEnum, ByVal Item As ScheduleDefinitionOrReference)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.ExecutionSetting = ExecutionSetting
        Me.Item = Item
    End Sub
End Class

''' <summary>
''' SetCacheOptions: BatchHeader with Report, CacheReport and Item.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetCacheOptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetCacheOptionsRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    ''' <summary>
    ''' Always written; False unless set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public CacheReport As Boolean
    
    ''' <summary>
    ''' Item is declared as ExpirationDefinition. That class's XmlInclude list lets a TimeExpiration
    ''' or a ScheduleExpiration be sent here, marked by xsi:type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Item As ExpirationDefinition
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the arguments as given; CacheReport is copied.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal CacheReport As Boolean, ByVal Item As ExpirationDefinition)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
        Me.CacheReport = CacheReport
        Me.Item = Item
    End Sub
End Class

''' <summary>
''' Reply to SetCacheOptions: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetCacheOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetCacheOptionsResponse
    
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
''' GetCacheOptions: one Report body member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetCacheOptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetCacheOptionsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Report As String)
        MyBase.New
        Me.Report = Report
    End Sub
End Class

''' <summary>
''' Reply to GetCacheOptions: header, CacheReport and Item.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetCacheOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetCacheOptionsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public CacheReport As Boolean
    
    ''' <summary>
    ''' Read as whichever ExpirationDefinition subclass the reply's xsi:type names. Check the
    ''' runtime type before reading Minutes or the schedule Item.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Item As ExpirationDefinition
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the values as given.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal CacheReport As Boolean, ByVal Item As ExpirationDefinition)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.CacheReport = CacheReport
        Me.Item = Item
    End Sub
End Class

''' <summary>
''' UpdateReportExecutionSnapshot: BatchHeader plus Report.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateReportExecutionSnapshot", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class UpdateReportExecutionSnapshotRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
    End Sub
End Class

''' <summary>
''' Reply to UpdateReportExecutionSnapshot: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateReportExecutionSnapshotResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class UpdateReportExecutionSnapshotResponse
    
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
''' FlushCache: BatchHeader plus Report.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="FlushCache", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FlushCacheRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
    End Sub
End Class

''' <summary>
''' Reply to FlushCache: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="FlushCacheResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FlushCacheResponse
    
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
''' ListJobs: empty request wrapper and no header.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListJobs", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListJobsRequest
    
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Reply to ListJobs: header plus the Jobs array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListJobsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListJobsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Each Job has value-type fields Action, StartDateTime, Status and [Type] with no Specified
    ''' partners, so they always hold some value, the type's default if nothing was read.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Jobs() As Job
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Jobs() As Job)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Jobs = Jobs
    End Sub
End Class

''' <summary>
''' CancelJob: one JobID body member and no header.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CancelJob", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CancelJobRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public JobID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal JobID As String)
        MyBase.New
        Me.JobID = JobID
    End Sub
End Class

''' <summary>
''' Reply to CancelJob: header plus CancelJobResult.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CancelJobResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CancelJobResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' A plain Boolean. A fresh instance reads False, which cannot be told apart from a False
    ''' result that was actually read.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public CancelJobResult As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the header and copies the Boolean.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal CancelJobResult As Boolean)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.CancelJobResult = CancelJobResult
    End Sub
End Class

''' <summary>
''' CreateDataSource: BatchHeader and five body members at Order 0 to 4: DataSource, Parent,
''' Overwrite, Definition and Properties.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateDataSource", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateDataSourceRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public DataSource As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Parent As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Overwrite As Boolean
    
    ''' <summary>
    ''' Definition here is a DataSourceDefinition object, not bytes. Its fields are written as child
    ''' elements, so nothing in this member is base64 encoded.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
    Public Definition As DataSourceDefinition
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=4)>  _
    Public Properties() As [Property]
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Six parameters; Overwrite is copied and the others are stored as references.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal DataSource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition As DataSourceDefinition, ByVal Properties() As [Property])
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.DataSource = DataSource
        Me.Parent = Parent
        Me.Overwrite = Overwrite
        Me.Definition = Definition
        Me.Properties = Properties
    End Sub
End Class

''' <summary>
''' Reply to CreateDataSource: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateDataSourceResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateDataSourceResponse
    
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
''' GetDataSourceContents: one DataSource string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataSourceContents", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetDataSourceContentsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public DataSource As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DataSource As String)
        MyBase.New
        Me.DataSource = DataSource
    End Sub
End Class

''' <summary>
''' Reply to GetDataSourceContents: header plus the Definition object.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataSourceContentsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetDataSourceContentsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Enabled and ImpersonateUser on the returned definition hold read values only when their
    ''' Specified partners are True.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Definition As DataSourceDefinition
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both references.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Definition As DataSourceDefinition)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Definition = Definition
    End Sub
End Class

''' <summary>
''' SetDataSourceContents: BatchHeader, DataSource and Definition.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetDataSourceContents", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetDataSourceContentsRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public DataSource As String
    
    ''' <summary>
    ''' Enabled and ImpersonateUser are sent only when their Specified partners are True, while
    ''' CredentialRetrieval and the other Booleans of the definition are always sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Definition As DataSourceDefinition
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the arguments as given.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal DataSource As String, ByVal Definition As DataSourceDefinition)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.DataSource = DataSource
        Me.Definition = Definition
    End Sub
End Class

''' <summary>
''' Reply to SetDataSourceContents: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetDataSourceContentsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetDataSourceContentsResponse
    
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
''' EnableDataSource: BatchHeader plus DataSource.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EnableDataSource", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class EnableDataSourceRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public DataSource As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal DataSource As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.DataSource = DataSource
    End Sub
End Class

''' <summary>
''' Reply to EnableDataSource: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EnableDataSourceResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class EnableDataSourceResponse
    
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
''' DisableDataSource has the same shape as EnableDataSource under another wrapper name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DisableDataSource", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DisableDataSourceRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public DataSource As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal DataSource As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.DataSource = DataSource
    End Sub
End Class

''' <summary>
''' Reply to DisableDataSource: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DisableDataSourceResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DisableDataSourceResponse
    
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
''' SetItemDataSources: BatchHeader, Item and DataSources.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemDataSources", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetItemDataSourcesRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Item As String
    
    ''' <summary>
    ''' Each DataSource entry has a Name and an Item whose runtime class picks its element name:
    ''' DataSourceDefinition, DataSourceReference or InvalidDataSourceReference.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public DataSources() As DataSource
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference unchanged.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal DataSources() As DataSource)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Item = Item
        Me.DataSources = DataSources
    End Sub
End Class

''' <summary>
''' Reply to SetItemDataSources: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemDataSourcesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetItemDataSourcesResponse
    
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
''' GetItemDataSources: one Item string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemDataSources", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetItemDataSourcesRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Item As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Item As String)
        MyBase.New
        Me.Item = Item
    End Sub
End Class

''' <summary>
''' Reply to GetItemDataSources: header plus DataSources.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemDataSourcesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetItemDataSourcesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Test each entry's Item with TypeOf before use, since the element read chooses one of three
    ''' classes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public DataSources() As DataSource
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal DataSources() As DataSource)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.DataSources = DataSources
    End Sub
End Class

''' <summary>
''' GetItemDataSourcePrompts: one Item string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemDataSourcePrompts", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetItemDataSourcePromptsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Item As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Item As String)
        MyBase.New
        Me.Item = Item
    End Sub
End Class

''' <summary>
''' Reply to GetItemDataSourcePrompts: header plus DataSourcePrompts.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemDataSourcePromptsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetItemDataSourcePromptsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Each DataSourcePrompt carries three strings: DataSourceID, Name and Prompt.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public DataSourcePrompts() As DataSourcePrompt
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal DataSourcePrompts() As DataSourcePrompt)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.DataSourcePrompts = DataSourcePrompts
    End Sub
End Class

''' <summary>
''' CreateReportHistorySnapshot: BatchHeader plus Report.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateReportHistorySnapshot", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateReportHistorySnapshotRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
    End Sub
End Class

''' <summary>
''' Reply to CreateReportHistorySnapshot: header, HistoryID and Warnings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateReportHistorySnapshotResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateReportHistorySnapshotResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' HistoryID is the same kind of string that GetReportParametersRequest and
    ''' DeleteReportHistorySnapshotRequest take in their HistoryID members.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public HistoryID As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Warnings() As Warning
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the three values as given.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal HistoryID As String, ByVal Warnings() As Warning)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.HistoryID = HistoryID
        Me.Warnings = Warnings
    End Sub
End Class

''' <summary>
''' SetReportHistoryOptions: BatchHeader, Report, two Booleans and a schedule Item.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetReportHistoryOptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetReportHistoryOptionsRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public EnableManualSnapshotCreation As Boolean
    
    ''' <summary>
    ''' Both Booleans are always written; a request built empty sends False for each.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public KeepExecutionSnapshots As Boolean
    
    ''' <summary>
    ''' Written with an xsi:type naming its runtime class; NoSchedule is allowed here through the
    ''' base class's XmlInclude list.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
    Public Item As ScheduleDefinitionOrReference
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The Booleans are copied; Item is stored by reference.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal EnableManualSnapshotCreation As Boolean, ByVal KeepExecutionSnapshots As Boolean, ByVal Item As ScheduleDefinitionOrReference)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
        Me.EnableManualSnapshotCreation = EnableManualSnapshotCreation
        Me.KeepExecutionSnapshots = KeepExecutionSnapshots
        Me.Item = Item
    End Sub
End Class

''' <summary>
''' Reply to SetReportHistoryOptions: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetReportHistoryOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetReportHistoryOptionsResponse
    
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
''' GetReportHistoryOptions: one Report string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportHistoryOptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetReportHistoryOptionsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Report As String)
        MyBase.New
        Me.Report = Report
    End Sub
End Class

''' <summary>
''' Reply to GetReportHistoryOptions: header, the two Booleans and Item.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportHistoryOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetReportHistoryOptionsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public EnableManualSnapshotCreation As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public KeepExecutionSnapshots As Boolean
    
    ''' <summary>
    ''' Test the runtime class of Item before reading fields that only ScheduleReference or
    ''' ScheduleDefinition declare.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Item As ScheduleDefinitionOrReference
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the values as given.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal EnableManualSnapshotCreation As Boolean, ByVal KeepExecutionSnapshots As Boolean, ByVal Item As ScheduleDefinitionOrReference)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.EnableManualSnapshotCreation = EnableManualSnapshotCreation
        Me.KeepExecutionSnapshots = KeepExecutionSnapshots
        Me.Item = Item
    End Sub
End Class

''' <summary>
''' SetReportHistoryLimit: BatchHeader, Report, UseSystem and HistoryLimit.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetReportHistoryLimit", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetReportHistoryLimitRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public UseSystem As Boolean
    
    ''' <summary>
    ''' HistoryLimit is always sent, even when UseSystem is True; a request built empty sends 0 for
    ''' it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public HistoryLimit As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' UseSystem and HistoryLimit are copied as values.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal UseSystem As Boolean, ByVal HistoryLimit As Integer)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
        Me.UseSystem = UseSystem
        Me.HistoryLimit = HistoryLimit
    End Sub
End Class

''' <summary>
''' Reply to SetReportHistoryLimit: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetReportHistoryLimitResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetReportHistoryLimitResponse
    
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
''' GetReportHistoryLimit: one Report string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportHistoryLimit", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetReportHistoryLimitRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Report As String)
        MyBase.New
        Me.Report = Report
    End Sub
End Class

''' <summary>
''' Reply to GetReportHistoryLimit: header, HistoryLimit, IsSystem and SystemLimit.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportHistoryLimitResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetReportHistoryLimitResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public HistoryLimit As Integer
    
    ''' <summary>
    ''' IsSystem sits between the two Integer fields in element order: HistoryLimit, IsSystem,
    ''' SystemLimit.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public IsSystem As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public SystemLimit As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The constructor takes the values in the same order as the Order attributes.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal HistoryLimit As Integer, ByVal IsSystem As Boolean, ByVal SystemLimit As Integer)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.HistoryLimit = HistoryLimit
        Me.IsSystem = IsSystem
        Me.SystemLimit = SystemLimit
    End Sub
End Class

''' <summary>
''' ListReportHistory: one Report string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListReportHistory", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListReportHistoryRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Report As String)
        MyBase.New
        Me.Report = Report
    End Sub
End Class

''' <summary>
''' Reply to ListReportHistory: header plus ReportHistory.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListReportHistoryResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListReportHistoryResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Each ReportHistorySnapshot has CreationDate and Size with no Specified partners, so they
    ''' read as DateTime.MinValue and 0 if nothing was filled in.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ReportHistory() As ReportHistorySnapshot
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ReportHistory() As ReportHistorySnapshot)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.ReportHistory = ReportHistory
    End Sub
End Class

''' <summary>
''' DeleteReportHistorySnapshot: BatchHeader, Report and HistoryID.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteReportHistorySnapshot", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DeleteReportHistorySnapshotRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public HistoryID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Two strings in the order Report, HistoryID.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal HistoryID As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
        Me.HistoryID = HistoryID
    End Sub
End Class

''' <summary>
''' Reply to DeleteReportHistorySnapshot: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteReportHistorySnapshotResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DeleteReportHistorySnapshotResponse
    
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
''' FindItems: Folder, BooleanOperator and Conditions, with no header.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="FindItems", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FindItemsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Folder As String
    
    ''' <summary>
    ''' Always written by member name, And or Or; a request built empty sends And, the first member.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public BooleanOperator As BooleanOperatorEnum
    
    ''' <summary>
    ''' Conditions is typed SearchCondition, which inherits Name and Value from [Property]. Each
    ''' entry's Condition is written only when its ConditionSpecified flag is True.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Conditions() As SearchCondition
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the enum by value and the array by reference.
    ''' </summary>
    Public Sub New(ByVal Folder As String, ByVal BooleanOperator As BooleanOperatorEnum, ByVal Conditions() As SearchCondition)
        MyBase.New
        Me.Folder = Folder
        Me.BooleanOperator = BooleanOperator
        Me.Conditions = Conditions
    End Sub
End Class

''' <summary>
''' Reply to FindItems: header plus Items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="FindItemsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FindItemsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Items uses CatalogItem, the same entry type as ListChildrenResponse.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Items() As CatalogItem
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Items() As CatalogItem)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Items = Items
    End Sub
End Class

''' <summary>
''' CreateSchedule: BatchHeader, Name and ScheduleDefinition.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateSchedule", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateScheduleRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Name As String
    
    ''' <summary>
    ''' The definition's Item picks its element name from its runtime class among five recurrence
    ''' classes. StartDateTime is always written, EndDate only when EndDateSpecified is True.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ScheduleDefinition As ScheduleDefinition
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal ScheduleDefinition As ScheduleDefinition)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Name = Name
        Me.ScheduleDefinition = ScheduleDefinition
    End Sub
End Class

''' <summary>
''' Reply to CreateSchedule: header plus ScheduleID.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateScheduleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateScheduleResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ScheduleID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ScheduleID As String)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.ScheduleID = ScheduleID
    End Sub
End Class

''' <summary>
''' DeleteSchedule: BatchHeader plus ScheduleID.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSchedule", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DeleteScheduleRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ScheduleID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal ScheduleID As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.ScheduleID = ScheduleID
    End Sub
End Class

''' <summary>
''' Reply to DeleteSchedule: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteScheduleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DeleteScheduleResponse
    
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
''' SetScheduleProperties: BatchHeader, Name, ScheduleID and ScheduleDefinition.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetScheduleProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetSchedulePropertiesRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    ''' <summary>
    ''' Name comes before ScheduleID in element order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Name As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ScheduleID As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public ScheduleDefinition As ScheduleDefinition
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Name and ScheduleID are both strings; the constructor takes Name first.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal ScheduleID As String, ByVal ScheduleDefinition As ScheduleDefinition)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Name = Name
        Me.ScheduleID = ScheduleID
        Me.ScheduleDefinition = ScheduleDefinition
    End Sub
End Class

''' <summary>
''' Reply to SetScheduleProperties: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetSchedulePropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetSchedulePropertiesResponse
    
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
''' GetScheduleProperties: one ScheduleID string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetScheduleProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetSchedulePropertiesRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ScheduleID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ScheduleID As String)
        MyBase.New
        Me.ScheduleID = ScheduleID
    End Sub
End Class

''' <summary>
''' Reply to GetScheduleProperties: header plus a single Schedule.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSchedulePropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetSchedulePropertiesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' LastRunTime and NextRunTime of the returned schedule hold read values only when their
    ''' Specified partners are True.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Schedule As Schedule
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Schedule As Schedule)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Schedule = Schedule
    End Sub
End Class

''' <summary>
''' ListScheduledReports: one ScheduleID string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListScheduledReports", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListScheduledReportsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ScheduleID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ScheduleID As String)
        MyBase.New
        Me.ScheduleID = ScheduleID
    End Sub
End Class

''' <summary>
''' Reply to ListScheduledReports: header plus Reports, a CatalogItem array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListScheduledReportsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListScheduledReportsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Reports() As CatalogItem
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Reports() As CatalogItem)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Reports = Reports
    End Sub
End Class

''' <summary>
''' ListSchedules: empty request wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListSchedules", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListSchedulesRequest
    
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Reply to ListSchedules: header plus Schedules.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListSchedulesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListSchedulesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Schedules() As Schedule
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Schedules() As Schedule)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Schedules = Schedules
    End Sub
End Class

''' <summary>
''' PauseSchedule: BatchHeader plus ScheduleID.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PauseSchedule", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class PauseScheduleRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ScheduleID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal ScheduleID As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.ScheduleID = ScheduleID
    End Sub
End Class

''' <summary>
''' Reply to PauseSchedule: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PauseScheduleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class PauseScheduleResponse
    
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
''' ResumeSchedule has the same shape as PauseSchedule.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ResumeSchedule", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ResumeScheduleRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ScheduleID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal ScheduleID As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.ScheduleID = ScheduleID
    End Sub
End Class

''' <summary>
''' Reply to ResumeSchedule: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ResumeScheduleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ResumeScheduleResponse
    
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
''' CreateSubscription: BatchHeader and six body members at Order 0 to 5.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateSubscription", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateSubscriptionRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    ''' <summary>
    ''' ExtensionSettings holds an Extension name and a ParameterValues array whose items are named
    ''' ParameterValue or ParameterFieldReference by their runtime class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ExtensionSettings As ExtensionSettings
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Description As String
    
    ''' <summary>
    ''' EventType and MatchData are plain strings written in that order after Description.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
    Public EventType As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=4)>  _
    Public MatchData As String
    
    ''' <summary>
    ''' Typed ParameterValue, so only plain name and value entries fit here, unlike
    ''' CreateDataDrivenSubscription, which takes ParameterValueOrFieldReference.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=5)>  _
    Public Parameters() As ParameterValue
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Seven parameters; Description, EventType and MatchData follow ExtensionSettings as three
    ''' strings in a row, which the compiler cannot tell apart.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal ExtensionSettings As ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValue)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
        Me.ExtensionSettings = ExtensionSettings
        Me.Description = Description
        Me.EventType = EventType
        Me.MatchData = MatchData
        Me.Parameters = Parameters
    End Sub
End Class

''' <summary>
''' Reply to CreateSubscription: header plus SubscriptionID.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateSubscriptionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateSubscriptionResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' The returned ID is the kind of string that DeleteSubscriptionRequest and
    ''' GetSubscriptionPropertiesRequest take as SubscriptionID.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public SubscriptionID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal SubscriptionID As String)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.SubscriptionID = SubscriptionID
    End Sub
End Class

''' <summary>
''' CreateDataDrivenSubscription adds DataRetrievalPlan at Order 2, shifting Description, EventType,
''' MatchData and Parameters one place later than in CreateSubscription.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateDataDrivenSubscription", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateDataDrivenSubscriptionRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ExtensionSettings As ExtensionSettings
    
    ''' <summary>
    ''' DataRetrievalPlan carries a DataSet definition and a data source Item whose runtime class
    ''' sets its element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public DataRetrievalPlan As DataRetrievalPlan
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
    Public Description As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=4)>  _
    Public EventType As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=5)>  _
    Public MatchData As String
    
    ''' <summary>
    ''' Entries are ParameterValue or ParameterFieldReference objects, told apart in the message by
    ''' xsi:type, which the XmlInclude list on the base class allows.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=6)>  _
    Public Parameters() As ParameterValueOrFieldReference
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Eight parameters; passing them positionally in the wrong order among the four strings
    ''' compiles without error.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Report As String, ByVal ExtensionSettings As ExtensionSettings, ByVal DataRetrievalPlan As DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValueOrFieldReference)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Report = Report
        Me.ExtensionSettings = ExtensionSettings
        Me.DataRetrievalPlan = DataRetrievalPlan
        Me.Description = Description
        Me.EventType = EventType
        Me.MatchData = MatchData
        Me.Parameters = Parameters
    End Sub
End Class

''' <summary>
''' Reply to CreateDataDrivenSubscription: header plus SubscriptionID.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateDataDrivenSubscriptionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateDataDrivenSubscriptionResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public SubscriptionID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal SubscriptionID As String)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.SubscriptionID = SubscriptionID
    End Sub
End Class

''' <summary>
''' SetSubscriptionProperties mirrors CreateSubscription but names the subscription by
''' SubscriptionID instead of a Report.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetSubscriptionProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetSubscriptionPropertiesRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public SubscriptionID As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ExtensionSettings As ExtensionSettings
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Description As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
    Public EventType As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=4)>  _
    Public MatchData As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=5)>  _
    Public Parameters() As ParameterValue
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores all seven arguments unchanged.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal SubscriptionID As String, ByVal ExtensionSettings As ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValue)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.SubscriptionID = SubscriptionID
        Me.ExtensionSettings = ExtensionSettings
        Me.Description = Description
        Me.EventType = EventType
        Me.MatchData = MatchData
        Me.Parameters = Parameters
    End Sub
End Class

''' <summary>
''' Reply to SetSubscriptionProperties: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetSubscriptionPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetSubscriptionPropertiesResponse
    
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
''' SetDataDrivenSubscriptionProperties: BatchHeader and seven body members, keyed by
''' DataDrivenSubscriptionID.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetDataDrivenSubscriptionProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetDataDrivenSubscriptionPropertiesRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    ''' <summary>
    ''' The element name here is DataDrivenSubscriptionID, not SubscriptionID, so the field name
    ''' must stay as it is.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public DataDrivenSubscriptionID As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ExtensionSettings As ExtensionSettings
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public DataRetrievalPlan As DataRetrievalPlan
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
    Public Description As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=4)>  _
    Public EventType As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=5)>  _
    Public MatchData As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=6)>  _
    Public Parameters() As ParameterValueOrFieldReference
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores all arguments unchanged.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal DataDrivenSubscriptionID As String, ByVal ExtensionSettings As ExtensionSettings, ByVal DataRetrievalPlan As DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValueOrFieldReference)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.DataDrivenSubscriptionID = DataDrivenSubscriptionID
        Me.ExtensionSettings = ExtensionSettings
        Me.DataRetrievalPlan = DataRetrievalPlan
        Me.Description = Description
        Me.EventType = EventType
        Me.MatchData = MatchData
        Me.Parameters = Parameters
    End Sub
End Class

''' <summary>
''' Reply to SetDataDrivenSubscriptionProperties: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetDataDrivenSubscriptionPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetDataDrivenSubscriptionPropertiesResponse
    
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
''' GetSubscriptionProperties: one SubscriptionID string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSubscriptionProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetSubscriptionPropertiesRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public SubscriptionID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SubscriptionID As String)
        MyBase.New
        Me.SubscriptionID = SubscriptionID
    End Sub
End Class

''' <summary>
''' Reply to GetSubscriptionProperties: header plus eight body members at Order 0 to 7.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSubscriptionPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetSubscriptionPropertiesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Owner As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ExtensionSettings As ExtensionSettings
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Description As String
    
    ''' <summary>
    ''' Active is an ActiveState object; each of its Boolean flags holds a read value only when the
    ''' matching Specified flag is True.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
    Public Active As ActiveState
    
    ''' <summary>
    ''' Status is a free string, separate from the structured Active flags.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=4)>  _
    Public Status As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=5)>  _
    Public EventType As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=6)>  _
    Public MatchData As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=7)>  _
    Public Parameters() As ParameterValue
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the nine arguments as given; Owner, Description, Status, EventType and MatchData are
    ''' all strings, so the compiler will not catch two of them swapped.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Owner As String, ByVal ExtensionSettings As ExtensionSettings, ByVal Description As String, ByVal Active As ActiveState, ByVal Status As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValue)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Owner = Owner
        Me.ExtensionSettings = ExtensionSettings
        Me.Description = Description
        Me.Active = Active
        Me.Status = Status
        Me.EventType = EventType
        Me.MatchData = MatchData
        Me.Parameters = Parameters
    End Sub
End Class

''' <summary>
''' GetDataDrivenSubscriptionProperties: one DataDrivenSubscriptionID string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataDrivenSubscriptionProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetDataDrivenSubscriptionPropertiesRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public DataDrivenSubscriptionID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DataDrivenSubscriptionID As String)
        MyBase.New
        Me.DataDrivenSubscriptionID = DataDrivenSubscriptionID
    End Sub
End Class

''' <summary>
''' Reply with nine body members, one more than GetSubscriptionPropertiesResponse, because
''' DataRetrievalPlan sits at Order 2.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataDrivenSubscriptionPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetDataDrivenSubscriptionPropertiesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Owner As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ExtensionSettings As ExtensionSettings
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public DataRetrievalPlan As DataRetrievalPlan
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
    Public Description As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=4)>  _
    Public Active As ActiveState
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=5)>  _
    Public Status As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=6)>  _
    Public EventType As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=7)>  _
    Public MatchData As String
    
    ''' <summary>
    ''' Parameters is typed ParameterValueOrFieldReference, so each entry must be tested for
    ''' ParameterValue or ParameterFieldReference before reading Value or FieldAlias.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=8)>  _
    Public Parameters() As ParameterValueOrFieldReference
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Ten parameters stored unchanged.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Owner As String, ByVal ExtensionSettings As ExtensionSettings, ByVal DataRetrievalPlan As DataRetrievalPlan, ByVal Description As String, ByVal Active As ActiveState, ByVal Status As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As ParameterValueOrFieldReference)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Owner = Owner
        Me.ExtensionSettings = ExtensionSettings
        Me.DataRetrievalPlan = DataRetrievalPlan
        Me.Description = Description
        Me.Active = Active
        Me.Status = Status
        Me.EventType = EventType
        Me.MatchData = MatchData
        Me.Parameters = Parameters
    End Sub
End Class

''' <summary>
''' PrepareQuery: BatchHeader, a DataSource object and a DataSetDefinition.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PrepareQuery", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class PrepareQueryRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    ''' <summary>
    ''' Unlike other requests that name a data source by a string, this member is a full DataSource
    ''' object with a Name and an Item.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public DataSource As DataSource
    
    ''' <summary>
    ''' The element is named DataSet after this field; the reply returns its set under a different
    ''' name, DataSettings.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public DataSet As DataSetDefinition
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal DataSource As DataSource, ByVal DataSet As DataSetDefinition)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.DataSource = DataSource
        Me.DataSet = DataSet
    End Sub
End Class

''' <summary>
''' Reply to PrepareQuery: header, DataSettings, Changed and ParameterNames.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PrepareQueryResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class PrepareQueryResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public DataSettings As DataSetDefinition
    
    ''' <summary>
    ''' A Boolean that is always present; it reads False both when the reply says so and before
    ''' anything is filled in.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Changed As Boolean
    
    ''' <summary>
    ''' A plain String array of names.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public ParameterNames() As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores all four values.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal DataSettings As DataSetDefinition, ByVal Changed As Boolean, ByVal ParameterNames() As String)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.DataSettings = DataSettings
        Me.Changed = Changed
        Me.ParameterNames = ParameterNames
    End Sub
End Class

''' <summary>
''' GetExtensionSettings: one Extension string; its reply class appears earlier as
''' GetExtensionSettingsResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetExtensionSettings", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetExtensionSettingsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Extension As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Extension As String)
        MyBase.New
        Me.Extension = Extension
    End Sub
End Class

''' <summary>
''' ValidateExtensionSettings: Extension plus ParameterValues.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateExtensionSettings", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ValidateExtensionSettingsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Extension As String
    
    ''' <summary>
    ''' Entries can be ParameterValue or ParameterFieldReference objects, marked by xsi:type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ParameterValues() As ParameterValueOrFieldReference
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Extension As String, ByVal ParameterValues() As ParameterValueOrFieldReference)
        MyBase.New
        Me.Extension = Extension
        Me.ParameterValues = ParameterValues
    End Sub
End Class

''' <summary>
''' Reply to ValidateExtensionSettings: header plus ParameterErrors.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateExtensionSettingsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ValidateExtensionSettingsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Uses ExtensionParameter, the same type as GetExtensionSettingsResponse, whose [Error] field
    ''' is a string.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ParameterErrors() As ExtensionParameter
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ParameterErrors() As ExtensionParameter)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.ParameterErrors = ParameterErrors
    End Sub
End Class

''' <summary>
''' ListSubscriptions: Report and Owner strings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListSubscriptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListSubscriptionsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Report As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Owner As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Report comes first, Owner second.
    ''' </summary>
    Public Sub New(ByVal Report As String, ByVal Owner As String)
        MyBase.New
        Me.Report = Report
        Me.Owner = Owner
    End Sub
End Class

''' <summary>
''' Reply to ListSubscriptions: header plus SubscriptionItems.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListSubscriptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListSubscriptionsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Each Subscription has LastExecuted gated by LastExecutedSpecified, while ModifiedDate has no
    ''' flag and always holds some DateTime.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public SubscriptionItems() As Subscription
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal SubscriptionItems() As Subscription)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.SubscriptionItems = SubscriptionItems
    End Sub
End Class

''' <summary>
''' ListSubscriptionsUsingDataSource: one DataSource string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListSubscriptionsUsingDataSource", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListSubscriptionsUsingDataSourceRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public DataSource As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DataSource As String)
        MyBase.New
        Me.DataSource = DataSource
    End Sub
End Class

''' <summary>
''' Same body shape as ListSubscriptionsResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListSubscriptionsUsingDataSourceResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListSubscriptionsUsingDataSourceResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public SubscriptionItems() As Subscription
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal SubscriptionItems() As Subscription)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.SubscriptionItems = SubscriptionItems
    End Sub
End Class

''' <summary>
''' ListExtensions: one ExtensionType enum value.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListExtensions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListExtensionsRequest
    
    ''' <summary>
    ''' Always written; a request built empty sends Delivery, the first member.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ExtensionType As ExtensionTypeEnum
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ExtensionType As ExtensionTypeEnum)
        MyBase.New
        Me.ExtensionType = ExtensionType
    End Sub
End Class

''' <summary>
''' Reply to ListExtensions: header plus Extensions.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListExtensionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListExtensionsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Extensions() As Extension
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Extensions() As Extension)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Extensions = Extensions
    End Sub
End Class

''' <summary>
''' ListEvents: empty request wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListEvents", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListEventsRequest
    
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Reply to ListEvents: header plus Events.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListEventsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListEventsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' [Event] is bracketed because Event is a VB keyword; the type's XML name is plain Event.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Events() As [Event]
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Events() As [Event])
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Events = Events
    End Sub
End Class

''' <summary>
''' FireEvent: BatchHeader with EventType and EventData.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="FireEvent", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FireEventRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public EventType As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public EventData As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal EventType As String, ByVal EventData As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.EventType = EventType
        Me.EventData = EventData
    End Sub
End Class

''' <summary>
''' Reply to FireEvent: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="FireEventResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class FireEventResponse
    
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
''' ListTasks: one SecurityScope enum value; its reply class appears earlier as ListTasksResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListTasks", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListTasksRequest
    
    ''' <summary>
    ''' Always written; the default is System, the first SecurityScopeEnum member.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public SecurityScope As SecurityScopeEnum
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SecurityScope As SecurityScopeEnum)
        MyBase.New
        Me.SecurityScope = SecurityScope
    End Sub
End Class

''' <summary>
''' ListRoles has the same body shape as ListTasksRequest under another wrapper name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListRoles", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListRolesRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public SecurityScope As SecurityScopeEnum
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SecurityScope As SecurityScopeEnum)
        MyBase.New
        Me.SecurityScope = SecurityScope
    End Sub
End Class

''' <summary>
''' Reply to ListRoles: header plus Roles.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListRolesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListRolesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Roles() As Role
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Roles() As Role)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Roles = Roles
    End Sub
End Class

''' <summary>
''' CreateRole: BatchHeader, Name, Description and Tasks.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateRole", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateRoleRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Name As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Description As String
    
    ''' <summary>
    ''' Each Task has Description, Name and TaskID strings.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Tasks() As Task
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the four arguments; Name precedes Description.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal Description As String, ByVal Tasks() As Task)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Name = Name
        Me.Description = Description
        Me.Tasks = Tasks
    End Sub
End Class

''' <summary>
''' DeleteRole: BatchHeader plus Name; the reply class appears earlier.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteRole", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DeleteRoleRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Name As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Name As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Name = Name
    End Sub
End Class

''' <summary>
''' GetRoleProperties: one Name string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetRoleProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetRolePropertiesRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Name As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Name As String)
        MyBase.New
        Me.Name = Name
    End Sub
End Class

''' <summary>
''' Reply to GetRoleProperties: the body order is Tasks then Description, the reverse of
''' SetRolePropertiesRequest, where Description comes before Tasks.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetRolePropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetRolePropertiesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Tasks() As Task
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Description As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the body order, Tasks first.
    ''' </summary>
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Tasks() As Task, ByVal Description As String)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Tasks = Tasks
        Me.Description = Description
    End Sub
End Class

''' <summary>
''' SetRoleProperties has the same body as CreateRole under the SetRoleProperties wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetRoleProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetRolePropertiesRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Name As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Description As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Tasks() As Task
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Name As String, ByVal Description As String, ByVal Tasks() As Task)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Name = Name
        Me.Description = Description
        Me.Tasks = Tasks
    End Sub
End Class

''' <summary>
''' GetSystemPolicies: empty request wrapper; the reply class appears earlier.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSystemPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetSystemPoliciesRequest
    
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' SetSystemPolicies: BatchHeader plus Policies.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetSystemPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetSystemPoliciesRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    ''' <summary>
    ''' Each Policy has a GroupUserName and a Roles array of Role objects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Policies() As Policy
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Policies() As Policy)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Policies = Policies
    End Sub
End Class

''' <summary>
''' Reply to SetSystemPolicies: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetSystemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetSystemPoliciesResponse
    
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
''' GetPolicies: one Item string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetPoliciesRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Item As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Item As String)
        MyBase.New
        Me.Item = Item
    End Sub
End Class

''' <summary>
''' Reply to GetPolicies: header, Policies and InheritParent.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetPoliciesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Policies() As Policy
    
    ''' <summary>
    ''' InheritParent follows Policies and is always present as a Boolean.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public InheritParent As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Policies() As Policy, ByVal InheritParent As Boolean)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Policies = Policies
        Me.InheritParent = InheritParent
    End Sub
End Class

''' <summary>
''' SetPolicies: BatchHeader, Item and Policies.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetPoliciesRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Item As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Policies() As Policy
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Item As String, ByVal Policies() As Policy)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Item = Item
        Me.Policies = Policies
    End Sub
End Class

''' <summary>
''' Reply to SetPolicies: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetPoliciesResponse
    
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
''' GetSystemPermissions: empty request wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSystemPermissions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetSystemPermissionsRequest
    
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Reply to GetSystemPermissions: header plus a String array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSystemPermissionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetSystemPermissionsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Permissions() As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Permissions() As String)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Permissions = Permissions
    End Sub
End Class

''' <summary>
''' GetPermissions: one Item string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetPermissions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetPermissionsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Item As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Item As String)
        MyBase.New
        Me.Item = Item
    End Sub
End Class

''' <summary>
''' Reply to GetPermissions: header plus Permissions.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetPermissionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetPermissionsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Permissions() As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Permissions() As String)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Permissions = Permissions
    End Sub
End Class

''' <summary>
''' LogonUser: three strings and no header; its reply appears earlier as LogonUserResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LogonUser", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class LogonUserRequest
    
    ''' <summary>
    ''' Field names here start in lower case, so the element names are userName, password and
    ''' authority. XML names are case-sensitive, so changing the case changes the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public userName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public password As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public authority As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Me. separates each field from its same-named parameter.
    ''' </summary>
    Public Sub New(ByVal userName As String, ByVal password As String, ByVal authority As String)
        MyBase.New
        Me.userName = userName
        Me.password = password
        Me.authority = authority
    End Sub
End Class

''' <summary>
''' Logoff: empty request wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="Logoff", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class LogoffRequest
    
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Reply to Logoff: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LogoffResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class LogoffResponse
    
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
''' CreateModel: BatchHeader, Model, Parent, Definition and Properties.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateModel", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateModelRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Model As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Parent As String
    
    ''' <summary>
    ''' Definition is base64 text here; 5 bytes become 8 characters with one = pad.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Definition() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
    Public Properties() As [Property]
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores all arguments; Definition shares the caller's array.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal Parent As String, ByVal Definition() As Byte, ByVal Properties() As [Property])
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Model = Model
        Me.Parent = Parent
        Me.Definition = Definition
        Me.Properties = Properties
    End Sub
End Class

''' <summary>
''' Reply to CreateModel: header plus Warnings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateModelResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CreateModelResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Warnings() As Warning
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Warnings() As Warning)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Warnings = Warnings
    End Sub
End Class

''' <summary>
''' GetModelDefinition: one Model string; its reply appears earlier.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetModelDefinition", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetModelDefinitionRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Model As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Model As String)
        MyBase.New
        Me.Model = Model
    End Sub
End Class

''' <summary>
''' SetModelDefinition: BatchHeader, Model and Definition.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelDefinition", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetModelDefinitionRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Model As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Definition() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal Definition() As Byte)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Model = Model
        Me.Definition = Definition
    End Sub
End Class

''' <summary>
''' Reply to SetModelDefinition: header plus Warnings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelDefinitionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetModelDefinitionResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Warnings() As Warning
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Warnings() As Warning)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Warnings = Warnings
    End Sub
End Class

''' <summary>
''' ListModelPerspectives: one Model string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelPerspectives", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListModelPerspectivesRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Model As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Model As String)
        MyBase.New
        Me.Model = Model
    End Sub
End Class

''' <summary>
''' Reply to ListModelPerspectives: header plus ModelCatalogItems.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelPerspectivesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListModelPerspectivesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Each ModelCatalogItem nests a Perspectives array of ModelPerspective entries.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ModelCatalogItems() As ModelCatalogItem
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ModelCatalogItems() As ModelCatalogItem)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.ModelCatalogItems = ModelCatalogItems
    End Sub
End Class

''' <summary>
''' GetUserModel: Model and Perspective strings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserModel", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetUserModelRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Model As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Perspective As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Model As String, ByVal Perspective As String)
        MyBase.New
        Me.Model = Model
        Me.Perspective = Perspective
    End Sub
End Class

''' <summary>
''' Reply to GetUserModel: header plus the Definition bytes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserModelResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetUserModelResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Definition() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Definition() As Byte)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Definition = Definition
    End Sub
End Class

''' <summary>
''' ListModelItemChildren: Model, ModelItemID and Recursive.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelItemChildren", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListModelItemChildrenRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Model As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ModelItemID As String
    
    ''' <summary>
    ''' Always written; False by default.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Recursive As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Model As String, ByVal ModelItemID As String, ByVal Recursive As Boolean)
        MyBase.New
        Me.Model = Model
        Me.ModelItemID = ModelItemID
        Me.Recursive = Recursive
    End Sub
End Class

''' <summary>
''' Reply to ListModelItemChildren: header plus ModelItems.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelItemChildrenResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListModelItemChildrenResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    ''' <summary>
    ''' Each ModelItem may hold its own ModelItems array, so the result is a tree that code walks
    ''' recursively.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public ModelItems() As ModelItem
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal ModelItems() As ModelItem)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.ModelItems = ModelItems
    End Sub
End Class

''' <summary>
''' GetModelItemPermissions: Model and ModelItemID.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetModelItemPermissions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetModelItemPermissionsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Model As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ModelItemID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Model As String, ByVal ModelItemID As String)
        MyBase.New
        Me.Model = Model
        Me.ModelItemID = ModelItemID
    End Sub
End Class

''' <summary>
''' Reply to GetModelItemPermissions: header plus Permissions.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetModelItemPermissionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetModelItemPermissionsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Permissions() As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Permissions() As String)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Permissions = Permissions
    End Sub
End Class

''' <summary>
''' GetModelItemPolicies: Model and ModelItemID.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetModelItemPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetModelItemPoliciesRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Model As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ModelItemID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Model As String, ByVal ModelItemID As String)
        MyBase.New
        Me.Model = Model
        Me.ModelItemID = ModelItemID
    End Sub
End Class

''' <summary>
''' Reply to GetModelItemPolicies: header, Policies and InheritParent, the same body shape as
''' GetPoliciesResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetModelItemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetModelItemPoliciesResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Policies() As Policy
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public InheritParent As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Policies() As Policy, ByVal InheritParent As Boolean)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Policies = Policies
        Me.InheritParent = InheritParent
    End Sub
End Class

''' <summary>
''' SetModelItemPolicies: BatchHeader, Model, ModelItemID and Policies.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelItemPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetModelItemPoliciesRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Model As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ModelItemID As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Policies() As Policy
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Policies() As Policy)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Model = Model
        Me.ModelItemID = ModelItemID
        Me.Policies = Policies
    End Sub
End Class

''' <summary>
''' Reply to SetModelItemPolicies: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelItemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetModelItemPoliciesResponse
    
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
''' InheritModelItemParentSecurity: BatchHeader, Model and ModelItemID.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InheritModelItemParentSecurity", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class InheritModelItemParentSecurityRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Model As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ModelItemID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal ModelItemID As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Model = Model
        Me.ModelItemID = ModelItemID
    End Sub
End Class

''' <summary>
''' Reply to InheritModelItemParentSecurity: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InheritModelItemParentSecurityResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class InheritModelItemParentSecurityResponse
    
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
''' RemoveAllModelItemPolicies: BatchHeader plus Model only, with no ModelItemID.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveAllModelItemPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class RemoveAllModelItemPoliciesRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Model As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Model As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Model = Model
    End Sub
End Class

''' <summary>
''' Reply to RemoveAllModelItemPolicies: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveAllModelItemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class RemoveAllModelItemPoliciesResponse
    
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
''' SetModelDrillthroughReports: BatchHeader, Model, ModelItemID and Reports.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelDrillthroughReports", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetModelDrillthroughReportsRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Model As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ModelItemID As String
    
    ''' <summary>
    ''' Each ModelDrillthroughReport has a Path and a [Type] of DrillthroughType, which is always
    ''' written; Detail is the default.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Reports() As ModelDrillthroughReport
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Reports() As ModelDrillthroughReport)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Model = Model
        Me.ModelItemID = ModelItemID
        Me.Reports = Reports
    End Sub
End Class

''' <summary>
''' Reply to SetModelDrillthroughReports: header only.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelDrillthroughReportsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SetModelDrillthroughReportsResponse
    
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
''' ListModelDrillthroughReports: Model and ModelItemID.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelDrillthroughReports", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListModelDrillthroughReportsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Model As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public ModelItemID As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Model As String, ByVal ModelItemID As String)
        MyBase.New
        Me.Model = Model
        Me.ModelItemID = ModelItemID
    End Sub
End Class

''' <summary>
''' Reply to ListModelDrillthroughReports: header plus Reports.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelDrillthroughReportsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListModelDrillthroughReportsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Reports() As ModelDrillthroughReport
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Reports() As ModelDrillthroughReport)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Reports = Reports
    End Sub
End Class

''' <summary>
''' GenerateModel: BatchHeader, DataSource, Model, Parent and Properties.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateModel", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GenerateModelRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public DataSource As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=1)>  _
    Public Model As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=2)>  _
    Public Parent As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=3)>  _
    Public Properties() As [Property]
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' DataSource, Model and Parent are three strings in a row, which the compiler cannot tell
    ''' apart if they are swapped.
    ''' </summary>
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal DataSource As String, ByVal Model As String, ByVal Parent As String, ByVal Properties() As [Property])
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.DataSource = DataSource
        Me.Model = Model
        Me.Parent = Parent
        Me.Properties = Properties
    End Sub
End Class

''' <summary>
''' Reply to GenerateModel: header plus Warnings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateModelResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GenerateModelResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Warnings() As Warning
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Warnings() As Warning)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Warnings = Warnings
    End Sub
End Class

''' <summary>
''' RegenerateModel: BatchHeader plus Model.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegenerateModel", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class RegenerateModelRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public BatchHeader As BatchHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Model As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BatchHeader As BatchHeader, ByVal Model As String)
        MyBase.New
        Me.BatchHeader = BatchHeader
        Me.Model = Model
    End Sub
End Class

''' <summary>
''' Reply to RegenerateModel: header plus Warnings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RegenerateModelResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class RegenerateModelResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As ServerInfoHeader
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Warnings() As Warning
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ServerInfoHeader As ServerInfoHeader, ByVal Warnings() As Warning)
        MyBase.New
        Me.ServerInfoHeader = ServerInfoHeader
        Me.Warnings = Warnings
    End Sub
End Class

''' <summary>
''' Holds five Boolean flags, each paired with an XmlIgnore Specified flag. XmlSerializer writes a
''' flag only when its Specified partner is True and sets that partner when it reads the flag.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ActiveState
    
    ''' <summary>
    ''' If this is set to True but DeliveryExtensionRemovedSpecified is left False, the element is
    ''' left out and the receiving side never sees True.
    ''' </summary>
    Public DeliveryExtensionRemoved As Boolean
    
    ''' <summary>
    ''' XmlIgnore keeps this helper out of the XML itself; it only steers whether
    ''' DeliveryExtensionRemoved is written and reports whether it was read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public DeliveryExtensionRemovedSpecified As Boolean
    
    ''' <summary>
    ''' Sent only when InvalidParameterValueSpecified is True.
    ''' </summary>
    Public InvalidParameterValue As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public InvalidParameterValueSpecified As Boolean
    
    ''' <summary>
    ''' Sent only when MissingParameterValueSpecified is True.
    ''' </summary>
    Public MissingParameterValue As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public MissingParameterValueSpecified As Boolean
    
    ''' <summary>
    ''' Sent only when SharedDataSourceRemovedSpecified is True.
    ''' </summary>
    Public SharedDataSourceRemoved As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public SharedDataSourceRemovedSpecified As Boolean
    
    ''' <summary>
    ''' Sent only when UnknownReportParameterSpecified is True.
    ''' </summary>
    Public UnknownReportParameter As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public UnknownReportParameterSpecified As Boolean
End Class

''' <summary>
''' A class with one string, sent as a SOAP header by the request classes above.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class BatchHeader
    
    ''' <summary>
    ''' The only field. No constructor is declared, so VB supplies the public parameterless one that
    ''' XmlSerializer needs; adding a constructor with parameters would remove it unless one is
    ''' declared too.
    ''' </summary>
    Public BatchID As String
End Class

''' <summary>
''' One entry of a catalog listing; five of its value-type fields have Specified partners and the
''' rest are always present.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class CatalogItem
    
    Public CreatedBy As String
    
    ''' <summary>
    ''' Holds a read value only when CreationDateSpecified is True; otherwise it is
    ''' DateTime.MinValue.
    ''' </summary>
    Public CreationDate As DateTime
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public CreationDateSpecified As Boolean
    
    Public Description As String
    
    Public ExecutionDate As DateTime
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public ExecutionDateSpecified As Boolean
    
    ''' <summary>
    ''' Setting Hidden to True with HiddenSpecified False writes nothing at all.
    ''' </summary>
    Public Hidden As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public HiddenSpecified As Boolean
    
    Public ID As String
    
    Public MimeType As String
    
    Public ModifiedBy As String
    
    Public ModifiedDate As DateTime
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public ModifiedDateSpecified As Boolean
    
    Public Name As String
    
    Public Path As String
    
    ''' <summary>
    ''' Size 2048 with SizeSpecified False sends no Size element; both must be set to send it.
    ''' </summary>
    Public Size As Integer
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public SizeSpecified As Boolean
    
    ''' <summary>
    ''' [Type] has no Specified partner, so it is always written; a new CatalogItem sends Unknown.
    ''' </summary>
    Public [Type] As ItemTypeEnum
    
    Public VirtualPath As String
End Class

''' <summary>
''' A data set definition plus one data source item.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class DataRetrievalPlan
    
    Public DataSet As DataSetDefinition
    
    ''' <summary>
    ''' Three XmlElement attributes make this a choice: the serializer writes the element named
    ''' after whichever of the three listed classes Item holds, and on reading picks the class from
    ''' the element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DataSourceDefinition", GetType(DataSourceDefinition)),  _
     System.Xml.Serialization.XmlElementAttribute("DataSourceReference", GetType(DataSourceReference)),  _
     System.Xml.Serialization.XmlElementAttribute("InvalidDataSourceReference", GetType(InvalidDataSourceReference))>  _
    Public Item As DataSourceDefinitionOrReference
End Class

''' <summary>
''' Four sensitivity enums, each optional through its Specified flag, plus fields, query, name and
''' collation.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class DataSetDefinition
    
    ''' <summary>
    ''' Written only when AccentSensitivitySpecified is True. Its default, True, is the first
    ''' SensitivityEnum member, not a Boolean.
    ''' </summary>
    Public AccentSensitivity As SensitivityEnum
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public AccentSensitivitySpecified As Boolean
    
    Public CaseSensitivity As SensitivityEnum
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public CaseSensitivitySpecified As Boolean
    
    Public Collation As String
    
    ''' <summary>
    ''' With no XmlArrayItem attribute, each entry is written under the type name Field.
    ''' </summary>
    Public Fields() As Field
    
    Public KanatypeSensitivity As SensitivityEnum
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public KanatypeSensitivitySpecified As Boolean
    
    Public Name As String
    
    ''' <summary>
    ''' A QueryDefinition with CommandText, CommandType and an optional Timeout.
    ''' </summary>
    Public Query As QueryDefinition
    
    Public WidthSensitivity As SensitivityEnum
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public WidthSensitivitySpecified As Boolean
End Class

''' <summary>
''' A data source as an Item choice plus a Name.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class DataSource
    
    ''' <summary>
    ''' The same three-way choice as DataRetrievalPlan.Item; an instance of the bare base class
    ''' DataSourceDefinitionOrReference matches none of the three element names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DataSourceDefinition", GetType(DataSourceDefinition)),  _
     System.Xml.Serialization.XmlElementAttribute("DataSourceReference", GetType(DataSourceReference)),  _
     System.Xml.Serialization.XmlElementAttribute("InvalidDataSourceReference", GetType(InvalidDataSourceReference))>  _
    Public Item As DataSourceDefinitionOrReference
    
    Public Name As String
End Class

''' <summary>
''' Three strings: DataSourceName, Password and UserName.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class DataSourceCredentials
    
    Public DataSourceName As String
    
    Public Password As String
    
    Public UserName As String
End Class

''' <summary>
''' Has no members. The XmlInclude attributes name its three subclasses so the serializer knows them
''' wherever the base type is declared.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DataSourceDefinition)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DataSourceReference)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidDataSourceReference))>  _
Public Class DataSourceDefinitionOrReference
End Class

''' <summary>
''' The full data source settings, as a subclass of DataSourceDefinitionOrReference.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class DataSourceDefinition
    Inherits DataSourceDefinitionOrReference
    
    Public ConnectString As String
    
    ''' <summary>
    ''' No Specified partner: always written, and a new definition sends Prompt, the first
    ''' CredentialRetrievalEnum member, unless set.
    ''' </summary>
    Public CredentialRetrieval As CredentialRetrievalEnum
    
    ''' <summary>
    ''' Written only when EnabledSpecified is True.
    ''' </summary>
    Public Enabled As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public EnabledSpecified As Boolean
    
    Public Extension As String
    
    Public ImpersonateUser As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public ImpersonateUserSpecified As Boolean
    
    ''' <summary>
    ''' A plain Boolean, always written; unlike Enabled and ImpersonateUser it has no Specified
    ''' partner.
    ''' </summary>
    Public OriginalConnectStringExpressionBased As Boolean
    
    Public Password As String
    
    Public Prompt As String
    
    Public UseOriginalConnectString As Boolean
    
    Public UserName As String
    
    Public WindowsCredentials As Boolean
End Class

''' <summary>
''' Holds only a Reference string.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class DataSourceReference
    Inherits DataSourceDefinitionOrReference
    
    Public Reference As String
End Class

''' <summary>
''' Has no fields; its element name or xsi:type alone carries the information.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class InvalidDataSourceReference
    Inherits DataSourceDefinitionOrReference
End Class

''' <summary>
''' Three strings: DataSourceID, Name and Prompt.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class DataSourcePrompt
    
    Public DataSourceID As String
    
    Public Name As String
    
    Public Prompt As String
End Class

''' <summary>
''' Seven Booleans, one per weekday, none with Specified flags, so all seven are always written.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class DaysOfWeekSelector
    
    Public Friday As Boolean
    
    Public Monday As Boolean
    
    Public Saturday As Boolean
    
    Public Sunday As Boolean
    
    Public Thursday As Boolean
    
    Public Tuesday As Boolean
    
    Public Wednesday As Boolean
End Class

''' <summary>
''' Bracketed because Event is a VB keyword; its one field [Type] is bracketed for the same reason.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class [Event]
    
    Public [Type] As String
End Class

''' <summary>
''' An empty base whose XmlInclude list names TimeExpiration and ScheduleExpiration.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeExpiration)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ScheduleExpiration))>  _
Public Class ExpirationDefinition
End Class

''' <summary>
''' Holds one Integer, Minutes.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class TimeExpiration
    Inherits ExpirationDefinition
    
    ''' <summary>
    ''' Always written; 0 by default.
    ''' </summary>
    Public Minutes As Integer
End Class

''' <summary>
''' A schedule item chosen by element name.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ScheduleExpiration
    Inherits ExpirationDefinition
    
    ''' <summary>
    ''' Only ScheduleDefinition and ScheduleReference have element names here; NoSchedule, though
    ''' derived from the same base, is not one of the choices.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ScheduleDefinition", GetType(ScheduleDefinition)),  _
     System.Xml.Serialization.XmlElementAttribute("ScheduleReference", GetType(ScheduleReference))>  _
    Public Item As ScheduleDefinitionOrReference
End Class

''' <summary>
''' Describes one extension with its type, names and two flags.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class Extension
    
    Public ExtensionType As ExtensionTypeEnum
    
    Public IsModelGenerationSupported As Boolean
    
    Public LocalizedName As String
    
    Public Name As String
    
    Public Visible As Boolean
End Class

''' <summary>
''' One setting of an extension.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ExtensionParameter
    
    Public DisplayName As String
    
    Public Encrypted As Boolean
    
    ''' <summary>
    ''' [Error] and [ReadOnly] are bracketed keywords; the element names are Error and ReadOnly.
    ''' </summary>
    Public [Error] As String
    
    Public IsPassword As Boolean
    
    Public Name As String
    
    Public [ReadOnly] As Boolean
    
    Public Required As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public RequiredSpecified As Boolean
    
    ''' <summary>
    ''' Items of this array are written as Value elements, not ValidValue, because of XmlArrayItem;
    ''' ReportParameter.ValidValues, which lacks the attribute, uses the type name instead.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Value")>  _
    Public ValidValues() As ValidValue
    
    Public Value As String
End Class

''' <summary>
''' An extension name plus parameter values.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ExtensionSettings
    
    Public Extension As String
    
    ''' <summary>
    ''' Two XmlArrayItem attributes choose each entry's element name from its runtime class:
    ''' ParameterFieldReference or ParameterValue.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ParameterFieldReference", GetType(ParameterFieldReference)),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ParameterValue", GetType(ParameterValue))>  _
    Public ParameterValues() As ParameterValueOrFieldReference
End Class

''' <summary>
''' [Alias] is a bracketed keyword, kept next to Name.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class Field
    
    Public [Alias] As String
    
    Public Name As String
End Class

''' <summary>
''' Sent as a SOAP header by GetPropertiesRequest.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ItemNamespaceHeader
    
    Public ItemNamespace As ItemNamespaceEnum
End Class

''' <summary>
''' Details of one job.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class Job
    
    Public Action As JobActionEnum
    
    Public Description As String
    
    Public JobID As String
    
    Public Machine As String
    
    Public Name As String
    
    Public Path As String
    
    ''' <summary>
    ''' No Specified partner: always holds a value, DateTime.MinValue if never set.
    ''' </summary>
    Public StartDateTime As DateTime
    
    Public Status As JobStatusEnum
    
    Public [Type] As JobTypeEnum
    
    Public User As String
End Class

''' <summary>
''' A description, a model and its perspectives.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ModelCatalogItem
    
    Public Description As String
    
    Public Model As String
    
    Public Perspectives() As ModelPerspective
End Class

''' <summary>
''' Three strings: Description, ID and Name.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ModelPerspective
    
    Public Description As String
    
    Public ID As String
    
    Public Name As String
End Class

''' <summary>
''' A Path plus a [Type].
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ModelDrillthroughReport
    
    Public Path As String
    
    Public [Type] As DrillthroughType
End Class

''' <summary>
''' One node of a model tree.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ModelItem
    
    Public Description As String
    
    Public ID As String
    
    ''' <summary>
    ''' Recursive: each item may contain further items. A ModelItem that appears among its own
    ''' descendants cannot be serialized, since XmlSerializer rejects circular references.
    ''' </summary>
    Public ModelItems() As ModelItem
    
    Public Name As String
    
    Public [Type] As ModelItemTypeEnum
End Class

''' <summary>
''' Twelve Booleans declared in alphabetical order rather than calendar order, so fields are looked
''' up by name.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class MonthsOfYearSelector
    
    Public April As Boolean
    
    Public August As Boolean
    
    Public December As Boolean
    
    Public February As Boolean
    
    Public January As Boolean
    
    Public July As Boolean
    
    Public June As Boolean
    
    Public March As Boolean
    
    Public May As Boolean
    
    Public November As Boolean
    
    Public October As Boolean
    
    Public September As Boolean
End Class

''' <summary>
''' An empty base naming ParameterFieldReference and ParameterValue as known subclasses.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ParameterFieldReference)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ParameterValue))>  _
Public Class ParameterValueOrFieldReference
End Class

''' <summary>
''' Label, Name and Value strings.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ParameterValue
    Inherits ParameterValueOrFieldReference
    
    Public Label As String
    
    Public Name As String
    
    ''' <summary>
    ''' A Nothing Value leaves the Value element out rather than sending an empty string.
    ''' </summary>
    Public Value As String
End Class

''' <summary>
''' Maps a parameter name to a field alias.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ParameterFieldReference
    Inherits ParameterValueOrFieldReference
    
    Public FieldAlias As String
    
    Public ParameterName As String
End Class

''' <summary>
''' A group or user name with its roles.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class Policy
    
    Public GroupUserName As String
    
    Public Roles() As Role
End Class

''' <summary>
''' Description and Name.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class Role
    
    Public Description As String
    
    Public Name As String
End Class

''' <summary>
''' A Name and Value pair. The XmlInclude names SearchCondition, so a SearchCondition placed in a
''' [Property] array is written with its extra field.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchCondition))>  _
Public Class [Property]
    
    Public Name As String
    
    Public Value As String
End Class

''' <summary>
''' Adds an optional Condition to a [Property].
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class SearchCondition
    Inherits [Property]
    
    ''' <summary>
    ''' Written only when ConditionSpecified is True; the default, Contains, is the first member.
    ''' </summary>
    Public Condition As ConditionEnum
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public ConditionSpecified As Boolean
End Class

''' <summary>
''' Command text, command type and an optional timeout.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class QueryDefinition
    
    Public CommandText As String
    
    Public CommandType As String
    
    ''' <summary>
    ''' A Timeout of 30 with TimeoutSpecified False is not sent.
    ''' </summary>
    Public Timeout As Integer
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public TimeoutSpecified As Boolean
End Class

''' <summary>
''' An empty base for the five recurrence classes listed by XmlInclude.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MonthlyDOWRecurrence)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MonthlyRecurrence)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DailyRecurrence)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(WeeklyRecurrence)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MinuteRecurrence))>  _
Public Class RecurrencePattern
End Class

''' <summary>
''' One Integer interval, in minutes by its name.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class MinuteRecurrence
    Inherits RecurrencePattern
    
    Public MinutesInterval As Integer
End Class

''' <summary>
''' One Integer interval, in days by its name.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class DailyRecurrence
    Inherits RecurrencePattern
    
    Public DaysInterval As Integer
End Class

''' <summary>
''' A day selector plus an optional week interval.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class WeeklyRecurrence
    Inherits RecurrencePattern
    
    Public DaysOfWeek As DaysOfWeekSelector
    
    ''' <summary>
    ''' Sent only when WeeksIntervalSpecified is True.
    ''' </summary>
    Public WeeksInterval As Integer
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public WeeksIntervalSpecified As Boolean
End Class

''' <summary>
''' Days as a string and a month selector.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class MonthlyRecurrence
    Inherits RecurrencePattern
    
    ''' <summary>
    ''' Days is a string, not a number or an array; its content is passed through as text.
    ''' </summary>
    Public Days As String
    
    Public MonthsOfYear As MonthsOfYearSelector
End Class

''' <summary>
''' Day and month selectors plus an optional WhichWeek.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class MonthlyDOWRecurrence
    Inherits RecurrencePattern
    
    Public DaysOfWeek As DaysOfWeekSelector
    
    Public MonthsOfYear As MonthsOfYearSelector
    
    ''' <summary>
    ''' Written only when WhichWeekSpecified is True; FirstWeek is the default.
    ''' </summary>
    Public WhichWeek As WeekNumberEnum
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public WhichWeekSpecified As Boolean
End Class

''' <summary>
''' A creation date, an ID and a size.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ReportHistorySnapshot
    
    Public CreationDate As DateTime
    
    Public HistoryID As String
    
    Public Size As Integer
End Class

''' <summary>
''' Holds many optional flags with Specified partners.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ReportParameter
    
    Public AllowBlank As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public AllowBlankSpecified As Boolean
    
    ''' <summary>
    ''' Each default value is a Value element holding a string.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Value")>  _
    Public DefaultValues() As String
    
    Public DefaultValuesQueryBased As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public DefaultValuesQueryBasedSpecified As Boolean
    
    ''' <summary>
    ''' Dependencies entries are Dependency elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Dependency")>  _
    Public Dependencies() As String
    
    Public ErrorMessage As String
    
    Public MultiValue As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public MultiValueSpecified As Boolean
    
    Public Name As String
    
    Public Nullable As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public NullableSpecified As Boolean
    
    Public Prompt As String
    
    Public PromptUser As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public PromptUserSpecified As Boolean
    
    Public QueryParameter As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public QueryParameterSpecified As Boolean
    
    ''' <summary>
    ''' Written only when StateSpecified is True; HasValidValue is the default.
    ''' </summary>
    Public State As ParameterStateEnum
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public StateSpecified As Boolean
    
    ''' <summary>
    ''' [Type] is bracketed; TypeSpecified gates it, and the default is [Boolean].
    ''' </summary>
    Public [Type] As ParameterTypeEnum
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public TypeSpecified As Boolean
    
    ''' <summary>
    ''' With no XmlArrayItem, entries use the type name ValidValue.
    ''' </summary>
    Public ValidValues() As ValidValue
    
    Public ValidValuesQueryBased As Boolean
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public ValidValuesQueryBasedSpecified As Boolean
End Class

''' <summary>
''' Label and Value.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ValidValue
    
    Public Label As String
    
    Public Value As String
End Class

''' <summary>
''' A named schedule with its definition and run times.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class Schedule
    
    Public Creator As String
    
    Public Definition As ScheduleDefinition
    
    Public Description As String
    
    Public LastRunTime As DateTime
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public LastRunTimeSpecified As Boolean
    
    Public Name As String
    
    Public NextRunTime As DateTime
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public NextRunTimeSpecified As Boolean
    
    Public ReferencesPresent As Boolean
    
    Public ScheduleID As String
    
    ''' <summary>
    ''' State has no Specified partner, so it is always written; the default is Ready.
    ''' </summary>
    Public State As ScheduleStateEnum
End Class

''' <summary>
''' An empty base with three XmlInclude subclasses.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(NoSchedule)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ScheduleReference)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ScheduleDefinition))>  _
Public Class ScheduleDefinitionOrReference
End Class

''' <summary>
''' A start time, an optional end and a recurrence.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ScheduleDefinition
    Inherits ScheduleDefinitionOrReference
    
    Public EndDate As DateTime
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public EndDateSpecified As Boolean
    
    ''' <summary>
    ''' A five-way choice by element name among the recurrence classes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MinuteRecurrence", GetType(MinuteRecurrence)),  _
     System.Xml.Serialization.XmlElementAttribute("DailyRecurrence", GetType(DailyRecurrence)),  _
     System.Xml.Serialization.XmlElementAttribute("WeeklyRecurrence", GetType(WeeklyRecurrence)),  _
     System.Xml.Serialization.XmlElementAttribute("MonthlyRecurrence", GetType(MonthlyRecurrence)),  _
     System.Xml.Serialization.XmlElementAttribute("MonthlyDOWRecurrence", GetType(MonthlyDOWRecurrence))>  _
    Public Item As RecurrencePattern
    
    ''' <summary>
    ''' No Specified partner: always written.
    ''' </summary>
    Public StartDateTime As DateTime
End Class

''' <summary>
''' A ScheduleID plus a Definition.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ScheduleReference
    Inherits ScheduleDefinitionOrReference
    
    Public Definition As ScheduleDefinition
    
    Public ScheduleID As String
End Class

''' <summary>
''' Has no fields; its xsi:type alone carries the meaning.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class NoSchedule
    Inherits ScheduleDefinitionOrReference
End Class

''' <summary>
''' Four strings read from reply headers.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class ServerInfoHeader
    
    ''' <summary>
    ''' Kept as a string; nothing here parses it into a DateTime.
    ''' </summary>
    Public ReportServerDateTime As String
    
    Public ReportServerEdition As String
    
    Public ReportServerVersion As String
    
    Public ReportServerVersionNumber As String
End Class

''' <summary>
''' One entry in a subscription listing.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class Subscription
    
    Public Active As ActiveState
    
    Public DeliverySettings As ExtensionSettings
    
    Public Description As String
    
    Public EventType As String
    
    ''' <summary>
    ''' Always written; it has no Specified partner.
    ''' </summary>
    Public IsDataDriven As Boolean
    
    Public LastExecuted As DateTime
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public LastExecutedSpecified As Boolean
    
    Public ModifiedBy As String
    
    Public ModifiedDate As DateTime
    
    Public Owner As String
    
    Public Path As String
    
    Public Report As String
    
    Public Status As String
    
    Public SubscriptionID As String
    
    Public VirtualPath As String
End Class

''' <summary>
''' Three strings: Description, Name and TaskID.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class Task
    
    Public Description As String
    
    Public Name As String
    
    Public TaskID As String
End Class

''' <summary>
''' Five strings describing one warning.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Class Warning
    
    Public Code As String
    
    Public Message As String
    
    Public ObjectName As String
    
    Public ObjectType As String
    
    Public Severity As String
End Class

''' <summary>
''' And and Or are bracketed VB keywords; the XML text is the bare member name.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum BooleanOperatorEnum
    
    [And]
    
    [Or]
End Enum

''' <summary>
''' The default is Contains, the first member.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum ConditionEnum
    
    Contains
    
    Equals
End Enum

''' <summary>
''' Prompt is the first member and so the default.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum CredentialRetrievalEnum
    
    Prompt
    
    Store
    
    Integrated
    
    None
End Enum

''' <summary>
''' Detail is the default member.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum DrillthroughType
    
    Detail
    
    List
End Enum

''' <summary>
''' Live is the default member.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum ExecutionSettingEnum
    
    Live
    
    Snapshot
End Enum

''' <summary>
''' Delivery is the default member.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum ExtensionTypeEnum
    
    Delivery
    
    Render
    
    Data
    
    All
End Enum

''' <summary>
''' PathBased is the default member.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum ItemNamespaceEnum
    
    PathBased
    
    GUIDBased
End Enum

''' <summary>
''' Unknown comes first, so it is the value of any unset field of this type.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum ItemTypeEnum
    
    Unknown
    
    Folder
    
    Report
    
    Resource
    
    LinkedReport
    
    DataSource
    
    Model
End Enum

''' <summary>
''' Render is the default member.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum JobActionEnum
    
    Render
    
    SnapshotCreation
    
    ReportHistoryCreation
    
    ExecuteQuery
End Enum

''' <summary>
''' [New] is a bracketed keyword; it is also the default.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum JobStatusEnum
    
    [New]
    
    Running
    
    CancelRequested
End Enum

''' <summary>
''' User is the default member.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum JobTypeEnum
    
    User
    
    System
End Enum

''' <summary>
''' Model is the default member.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum ModelItemTypeEnum
    
    Model
    
    EntityFolder
    
    FieldFolder
    
    Entity
    
    Attribute
    
    Role
End Enum

''' <summary>
''' HasValidValue is the default member.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum ParameterStateEnum
    
    HasValidValue
    
    MissingValidValue
    
    HasOutstandingDependencies
    
    DynamicValuesUnavailable
End Enum

''' <summary>
''' Bracketed keywords; the XML text is Boolean, Integer and String.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum ParameterTypeEnum
    
    [Boolean]
    
    DateTime
    
    [Integer]
    
    Float
    
    [String]
End Enum

''' <summary>
''' Ready is the default member.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum ScheduleStateEnum
    
    Ready
    
    Running
    
    Paused
    
    Expired
    
    Failing
End Enum

''' <summary>
''' System is the default member.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum SecurityScopeEnum
    
    System
    
    Catalog
    
    Model
    
    All
End Enum

''' <summary>
''' [True], [False] and [Auto] are bracketed keywords and enum names, not Boolean values.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum SensitivityEnum
    
    [True]
    
    [False]
    
    [Auto]
End Enum

''' <summary>
''' FirstWeek is the default member.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Public Enum WeekNumberEnum
    
    FirstWeek
    
    SecondWeek
    
    ThirdWeek
    
    FourthWeek
    
    LastWeek
End Enum
