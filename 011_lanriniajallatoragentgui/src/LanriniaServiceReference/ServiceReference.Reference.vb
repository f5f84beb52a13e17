Option Strict On
Option Explicit On

Imports System.ServiceModel

Namespace LanriniaServiceReference
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetParameterListRequest
        
        ''' <summary>
        ''' With IsWrapped false, this member is itself the body element, GetParameterList in the
        ''' tempuri.org namespace. Changing its Name or Namespace changes the message on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetParameterList", Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Body As lanrinia.jallator.agent.gui.LanriniaServiceReference.GetParameterListRequestBody
        
        ''' <summary>
        ''' Leaves Body as Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Body is stored as given, including Nothing.
        ''' </summary>
        Public Sub New(ByVal Body As lanrinia.jallator.agent.gui.LanriniaServiceReference.GetParameterListRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute()>  _
    Partial Public Class GetParameterListRequestBody
        
        ''' <summary>
        ''' This part declares no data members, so the body carries no values.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The proxy implements this contract. A system.serviceModel/client endpoint must name its
    ''' ConfigurationName as the contract, so renaming it breaks the endpoint lookup that the
    ''' proxy's parameterless constructor relies on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="LanriniaServiceReference.LanriniaServiceSoap")>  _
    Public Interface LanriniaServiceSoap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetParameterList", ReplyAction:="*")>  _
        Function GetParameterList(ByVal request As lanrinia.jallator.agent.gui.LanriniaServiceReference.GetParameterListRequest) As lanrinia.jallator.agent.gui.LanriniaServiceReference.GetParameterListResponse
    End Interface
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetParameterListResponse
        
        ''' <summary>
        ''' Like the request, the response is unwrapped. The reply's GetParameterListResponse
        ''' element is read straight into Body, so a reply without that element leaves Body as
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetParameterListResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Body As lanrinia.jallator.agent.gui.LanriniaServiceReference.GetParameterListResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetParameterListResponseBody
        
        ''' <summary>
        ''' Order 0 makes this the first and only child of the response body. With EmitDefaultValue
        ''' false, a Nothing result is omitted when serialized rather than written as a nil element,
        ''' so a reply missing this element reads back as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetParameterListResult As String
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class LanriniaServiceSoapClient
        Inherits System.ServiceModel.ClientBase(Of lanrinia.jallator.agent.gui.LanriniaServiceReference.LanriniaServiceSoap)
        Implements lanrinia.jallator.agent.gui.LanriniaServiceReference.LanriniaServiceSoap
        
        ''' <summary>
        ''' The endpoint comes from the host's system.serviceModel/client section (contract LanriniaServiceReference.LanriniaServiceSoap).
        ''' </summary>
        Public Sub New()
            ' ClientBase's parameterless constructor reads the configuration at construction time,
            ' and it throws if no matching endpoint is configured.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This is the contract member, reached through a LanriniaServiceSoap reference. Its name
        ''' differs from the interface method, which leaves the public name GetParameterList free
        ''' for the parameterless wrapper below.
        ''' </summary>
        Function LanriniaServiceReference_LanriniaServiceSoap_GetParameterList(ByVal request As lanrinia.jallator.agent.gui.LanriniaServiceReference.GetParameterListRequest) As lanrinia.jallator.agent.gui.LanriniaServiceReference.GetParameterListResponse Implements lanrinia.jallator.agent.gui.LanriniaServiceReference.LanriniaServiceSoap.GetParameterList
            ' Channel is the typed proxy from ClientBase. The call blocks until the reply arrives,
            ' and communication errors or SOAP faults surface as exceptions here.
            Return MyBase.Channel.GetParameterList(request)
        End Function
        
        ''' <summary>
        ''' Calls GetParameterList and returns its GetParameterListResult.
        ''' </summary>
        Public Function GetParameterList() As String
            ' The message contract is built here so callers of the parameterless overload never
            ' handle the request or body types.
            Dim inValue As lanrinia.jallator.agent.gui.LanriniaServiceReference.GetParameterListRequest = New lanrinia.jallator.agent.gui.LanriniaServiceReference.GetParameterListRequest()
            ' The empty body object gives the GetParameterList element something to serialize.
            ' Because the body has no members, it carries no parameters.
            inValue.Body = New lanrinia.jallator.agent.gui.LanriniaServiceReference.GetParameterListRequestBody()
            ' The cast to the interface routes the call to the contract implementation above.
            ' Without it, the class's own GetParameterList takes no arguments and would not match.
            Dim retVal As lanrinia.jallator.agent.gui.LanriniaServiceReference.GetParameterListResponse = CType(Me,lanrinia.jallator.agent.gui.LanriniaServiceReference.LanriniaServiceSoap).GetParameterList(inValue)
            ' retVal.Body is dereferenced with no check, so a reply without the body element
            ' raises a NullReferenceException. A body that lacks the result element returns
            ' Nothing.
            Return retVal.Body.GetParameterListResult
        End Function
    End Class
End Namespace
