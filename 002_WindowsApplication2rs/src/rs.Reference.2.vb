Option Strict On
Option Explicit On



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
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As WindowsApplication2.rs.ServerInfoHeader
    
    ''' <summary>
    ''' Order 0 fixes where this element sits in the wrapper. Any new body member needs a
    ''' distinct order that fits the service's element sequence.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0)>  _
    Public Policies() As WindowsApplication2.rs.Policy
    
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
        Me.BatchHeader = BatchHeader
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
    
    Public Sub New()
        MyBase.New
    End Sub
    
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
    
    Public Sub New()
        MyBase.New
    End Sub
    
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
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public ServerInfoHeader As WindowsApplication2.rs.ServerInfoHeader
    
    ''' <summary>
    ''' The byte array travels as base64 text inside the XML body, so every 3 bytes become 4
    ''' characters; a 300-byte definition is sent as 400 characters.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Definition() As Byte
    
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
